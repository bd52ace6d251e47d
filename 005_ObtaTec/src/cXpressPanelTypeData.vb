Imports System.Data.OleDb
''' <summary>
''' Every query fills a named table into the same DataSet and returns that whole DataSet, so callers
''' must read their table by name.
''' </summary>
Public Class cXpressPanelTypeData
    ''' <summary>
    ''' Path to the database file, placed unquoted after Data Source in every connection this
    ''' instance builds, so it has to be set before GetConnection runs.
    ''' </summary>
    Private mDataPath As String
    ''' <summary>
    ''' Holds a connection that is created but never opened here. Each query hands it to its
    ''' adapter, then closes, disposes and replaces it in its Finally block, so between calls the
    ''' field refers to a fresh, unused connection.
    ''' </summary>
    Private conn As OleDbConnection
    ''' <summary>
    ''' One DataSet shared by every query for the life of the instance. Each method returns this
    ''' same object, so a caller still holding an earlier result sees later queries add tables and
    ''' rows to it.
    ''' </summary>
    Private ds As New DataSet

    ''' <summary>
    ''' Shared so other code can reach the instance without being passed a reference. It is set in
    ''' the constructor before the connection is built.
    ''' </summary>
    Public Shared DataModule As cXpressPanelTypeData

    ''' <summary>
    ''' Stores the path, publishes this instance through DataModule, then builds the first
    ''' connection. The path must be assigned first because GetConnection reads mDataPath; in the
    ''' other order the Data Source would be empty.
    ''' </summary>
    Public Sub New(ByVal sDatapath As String)
        mDataPath = sDatapath
        ' The most recently constructed instance replaces the shared one.
        DataModule = Me
        conn = GetConnection()
    End Sub

    ''' <summary>
    ''' Only builds the connection object and opens nothing, so a wrong path does not fail here but
    ''' at the first Fill that tries to open it.
    ''' </summary>
    Private Function GetConnection() As OleDbConnection
        ' The Jet 4.0 OLE DB provider is available only to 32-bit processes.
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mDataPath)
        Return conn
    End Function

    ''' <summary>
    ''' Takes no catalog code and calls the one-argument overload, so it returns the same DataSet
    ''' and fills the same "panelTypes" table.
    ''' </summary>
    Public Function GetPanelTypes() As DataSet

        ' Uses the current CatalogCode as the catalog filter.
        Return GetPanelTypes(CatalogCode)


    End Function

    ''' <summary>
    ''' Returns the header name, description, type and the two heights for one catalog, sorted by
    ''' name, in the table "panelTypes" of the shared DataSet.
    ''' </summary>
    Public Function GetPanelTypes(ByVal CateCode As String) As DataSet
        ' The outer Try has only a Finally, so the connection is reset whether Fill succeeds or
        ' throws. On success, Return ds is evaluated before the Finally runs.
        Try
            ' Headers with BaseHeight 6 or 15 are left out. Under SQL null rules, headers with a
            ' null BaseHeight are left out as well.
            Dim ssql As String = "SELECT TypeHeaders.Name, TypeHeaders.Description, TypeHeaders.Type, " & _
                                    "TypeHeaders.BaseHeight, TypeHeaders.TotalHeight " & _
                                    "FROM Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID " & _
                                    "WHERE (((TypeHeaders.BaseHeight)<>6 And (TypeHeaders.BaseHeight)<>15) " & _
                                    "AND ((Catalogs.Code)=@code)) ORDER BY TypeHeaders.Name"
            ' The adapter builds its SelectCommand from the SQL text and the current conn field,
            ' which is why conn must be an undisposed connection at this point.
            Dim da As New OleDbDataAdapter(ssql, conn)
            ' OLE DB binds parameters by position, not name, so the Add calls must follow the
            ' order of the placeholders in the SQL.
            da.SelectCommand.Parameters.Add("@code", OleDbType.Char)
            ' The name "@code" here only finds the parameter in the collection so its value can be
            ' set; it is not matched against the SQL text.
            da.SelectCommand.Parameters("@code").Value = CateCode

            ' The inner Finally disposes the adapter even if Fill throws, before the outer Finally
            ' resets the connection.
            Try
                ' Fill opens the closed connection and closes it again. Filling an existing table
                ' adds rows, so a repeated call returns the earlier rows as well.
                da.Fill(ds, "panelTypes")
            Finally
                da.Dispose()
            End Try

            ' Callers take the rows from the table "panelTypes"; tables filled by other methods
            ' may be present as well.
            Return ds
        Finally
            ' There is no Catch, so query errors reach the caller after the connection is closed
            ' and disposed.
            conn.Close()
            conn.Dispose()
            ' A disposed connection cannot be reopened, so a fresh one is built here; without this
            ' line the next query's adapter would receive the disposed object.
            conn = GetConnection()
        End Try
    End Function

    ''' <summary>
    ''' Returns every finish of each matching item in one catalog as rows of the table
    ''' "PanelFrameOptions". Several columns are renamed to the short aliases ON, OD, UL, OG and PD,
    ''' and callers must use those aliases as the column names.
    ''' </summary>
    Public Function GetPanelFrameOptions(ByVal CatCode As String) As DataSet
        ' Declared outside the Try only for scope; it is assigned on the first line inside.
        Dim sSQL As String
        Try
            ' ON is bracketed because it is an SQL keyword. The ordering keeps one item's finishes
            ' together, by option order and then level. Only items with a nonzero Type and a
            ' Height other than 6 or 15 are included.
            sSQL = "SELECT Items.PanelTypeName, Finishes.Code AS [ON], Finishes.Description AS OD, " & _
                    "Finishes.Upcharge AS UL, Finishes.Order, Finishes.GroupDescr AS OG, " & _
                    "Items.Description AS PD, Finishes.Level " & _
                    "FROM (Catalogs INNER JOIN Items ON Catalogs.ID = Items.CatalogID) INNER JOIN Finishes ON Items.ID = Finishes.Link_ID " & _
                    "WHERE (((Items.Type)<>0) AND ((Catalogs.Code)=[@CatCode]) AND ((Items.Height)<>6 And (Items.Height)<>15)) " & _
                    "ORDER BY Items.PanelTypeName, Items.ID, Finishes.Order, Finishes.Level"

            Dim da As New OleDbDataAdapter(sSQL, conn)
            ' Jet treats the bracketed [@CatCode] in the SQL as a parameter placeholder. With a
            ' single parameter, position and name cannot disagree.
            da.SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode

            Try
                ' Because Fill adds rows to an existing table, calling this for catalog A and then
                ' catalog B leaves the rows of both catalogs in "PanelFrameOptions" unless the
                ' caller clears the table.
                da.Fill(ds, "PanelFrameOptions")
            Finally
                da.Dispose()
            End Try

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function

    ''' <summary>
    ''' Returns the header name, part number, height and order of elements whose part number equals
    ''' any of the five given values in one catalog, in the table "AddOnPanels".
    ''' </summary>
    Public Function GetAddOnPanels(ByVal PX1 As String, ByVal PX2 As String, _
                             ByVal PXD1 As String, ByVal PXD2 As String, _
                             ByVal PXL2 As String, ByVal CatCode As String) As DataSet

        Try
            ' Matches up to five part numbers. A duplicate value simply matches the same rows
            ' again and does not duplicate them.
            Dim sSQL As String = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElements.Height, TypeElements.Order " & _
                                    "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                                    "INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID " & _
                                    "WHERE (((TypeElements.PN)=[@PX1] Or (TypeElements.PN)=[@PX2] Or (TypeElements.PN)=[@PXD1] Or (TypeElements.PN)=[@PXD2] Or (TypeElements.PN)=[@PXL2]) AND ((Catalogs.Code)=[@CatCode])) " & _
                                    "ORDER BY TypeHeaders.Name, TypeElements.Order"

            Dim da As New OleDbDataAdapter(sSQL, conn)
            ' Added in the order of the placeholders @PX1, @PX2, @PXD1, @PXD2, @PXL2, @CatCode. If
            ' CatCode were added first, for example, its value would bind to the @PX1 comparison
            ' and the catalog filter would receive PXL2.
            da.SelectCommand.Parameters.Add("@PX1", OleDbType.Char)
            da.SelectCommand.Parameters("@PX1").Value = PX1
            da.SelectCommand.Parameters.Add("@PX2", OleDbType.Char)
            da.SelectCommand.Parameters("@PX2").Value = PX2
            da.SelectCommand.Parameters.Add("@PXD1", OleDbType.Char)
            da.SelectCommand.Parameters("@PXD1").Value = PXD1
            da.SelectCommand.Parameters.Add("@PXD2", OleDbType.Char)
            da.SelectCommand.Parameters("@PXD2").Value = PXD2
            da.SelectCommand.Parameters.Add("@PXL2", OleDbType.Char)
            da.SelectCommand.Parameters("@PXL2").Value = PXL2
            da.SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode

            Try
                da.Fill(ds, "AddOnPanels")
            Finally
                da.Dispose()
            End Try

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function

    ''' <summary>
    ''' Returns the finishes of the elements matched by the same five part numbers and catalog, in
    ''' the table "AddOnPanelOptions". Because of the inner join, an element with no finishes has a
    ''' row in "AddOnPanels" but none here.
    ''' </summary>
    Public Function GetAddOnPanelOptions(ByVal PX1 As String, ByVal PX2 As String, _
                                        ByVal PXD1 As String, ByVal PXD2 As String, _
                                        ByVal PXL2 As String, ByVal CatCode As String) As DataSet

        Try
            ' Rows are grouped by element ID before option order. This means VerticalOrder only
            ' separates rows inside one element and does not set the overall order.
            Dim sSQL As String = "SELECT TypeHeaders.Name, TypeElements.PN, " & _
                                "TypeElemFinishes.Order AS OptionOrder, TypeElemFinishes.Code, " & _
                                "TypeElemFinishes.Description, TypeElemFinishes.GroupDescr, TypeElemFinishes.Upcharge, " & _
                                "TypeElements.PD, TypeElements.Order AS VerticalOrder, TypeElemFinishes.Level " & _
                                "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                                "INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) " & _
                                "ON TypeHeaders.ID = TypeElements.TypeID " & _
                                "WHERE (((TypeElements.PN)=[@PX1] Or (TypeElements.PN)=[@PX2] Or (TypeElements.PN)=[@PXD1] " & _
                                "Or (TypeElements.PN)=[@PXD2] Or (TypeElements.PN)=[@PXL2]) AND ((Catalogs.Code)=[@CatCode])) " & _
                                "ORDER BY TypeHeaders.Name, TypeElements.ID, TypeElemFinishes.Order, TypeElements.Order, TypeElemFinishes.Level"

            Dim da As New OleDbDataAdapter(sSQL, conn)
            ' Same order as the placeholders in the SQL: the five part numbers, then the catalog
            ' code last.
            da.SelectCommand.Parameters.Add("@PX1", OleDbType.Char)
            da.SelectCommand.Parameters("@PX1").Value = PX1
            da.SelectCommand.Parameters.Add("@PX2", OleDbType.Char)
            da.SelectCommand.Parameters("@PX2").Value = PX2
            da.SelectCommand.Parameters.Add("@PXD1", OleDbType.Char)
            da.SelectCommand.Parameters("@PXD1").Value = PXD1
            da.SelectCommand.Parameters.Add("@PXD2", OleDbType.Char)
            da.SelectCommand.Parameters("@PXD2").Value = PXD2
            da.SelectCommand.Parameters.Add("@PXL2", OleDbType.Char)
            da.SelectCommand.Parameters("@PXL2").Value = PXL2
            da.SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode

            Try
                da.Fill(ds, "AddOnPanelOptions")
            Finally
                da.Dispose()
            End Try

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function

    ''' <summary>
    ''' Returns the header name, part number and PD of elements whose part number equals ST or SQR
    ''' in one catalog, in the table "Toptrim". If ST and SQR are equal, each matching element still
    ''' appears only once.
    ''' </summary>
    Public Function GetTopTrim(ByVal ST As String, ByVal SQR As String, ByVal CatCode As String) As DataSet

        Try
            ' There is no ORDER BY, so row order is not defined.
            Dim sSQL As String = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElements.PD " & _
                                "FROM Catalogs INNER JOIN (TypeHeaders INNER JOIN TypeElements " & _
                                "ON TypeHeaders.ID = TypeElements.TypeID) " & _
                                "ON Catalogs.ID = TypeHeaders.CatalogID " & _
                                "WHERE (((TypeElements.PN)=@ST Or (TypeElements.PN)=@SQR) AND ((Catalogs.Code)=@CatCode))"


            Dim da As New OleDbDataAdapter(sSQL, conn)
            ' The placeholders appear in the SQL as @ST, then @SQR, then @CatCode, and the Add
            ' calls follow that order.
            da.SelectCommand.Parameters.Add("@ST", OleDbType.Char)
            da.SelectCommand.Parameters("@ST").Value = ST
            da.SelectCommand.Parameters.Add("@SQR", OleDbType.Char)
            da.SelectCommand.Parameters("@SQR").Value = SQR
            da.SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "Toptrim")
            Finally
                da.Dispose()
            End Try

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function

    ''' <summary>
    ''' Returns the finishes of the elements matched by ST or SQR in one catalog, in the table
    ''' "ToptrimOptions". Rows are sorted by header and element ID first, so each element's finishes
    ''' stay together, ordered by option order and then level.
    ''' </summary>
    Public Function GetTopTrimOptions(ByVal ST As String, ByVal SQR As String, ByVal CatCode As String) As DataSet
        Try
            ' Unlike the add-on and type element option queries, this one does not alias the
            ' finish order column, so callers read it as "Order" rather than "OptionOrder".
            Dim sSQL As String = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElemFinishes.Order, " & _
                    "TypeElemFinishes.Code, TypeElemFinishes.Description, " & _
                    "TypeElemFinishes.GroupDescr, TypeElemFinishes.Upcharge, " & _
                    "TypeElements.PD, TypeElemFinishes.Level " & _
                    "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                    "INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) " & _
                    "ON TypeHeaders.ID = TypeElements.TypeID " & _
                    "WHERE (((TypeElements.PN)=[@ST] Or (TypeElements.PN)=[@SQR]) AND ((Catalogs.Code)=[@CatCode])) " & _
                    "ORDER BY TypeHeaders.Name, TypeElements.ID, TypeElemFinishes.Order, TypeElemFinishes.Level"

            Dim da As New OleDbDataAdapter(sSQL, conn)
            ' Parameter order matches GetTopTrim: ST, SQR, then the catalog code.
            da.SelectCommand.Parameters.Add("@ST", OleDbType.Char)
            da.SelectCommand.Parameters("@ST").Value = ST
            da.SelectCommand.Parameters.Add("@SQR", OleDbType.Char)
            da.SelectCommand.Parameters("@SQR").Value = SQR
            da.SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode

            Try
                da.Fill(ds, "ToptrimOptions")
            Finally
                da.Dispose()
            End Try

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function

    ''' <summary>
    ''' Returns the elements of each header in one catalog that pass the filters below, ordered by
    ''' header name, element order and side, in the table "TypeElements". ElementID carries each
    ''' element's ID so it can be matched against the option rows.
    ''' </summary>
    Public Function GetTypeElements(ByVal PlaceHold0 As String, ByVal placeHold1 As String, ByVal placeHold2 As String, _
                                    ByVal placeHold3 As String, ByVal CatCode As String) As DataSet

        Try
            ' Excludes elements on Side 2, elements whose part number equals any of the four given
            ' values, and headers with BaseHeight 6 or 15. Rows with a null PN or Side are dropped
            ' too, under SQL null rules.
            Dim sSQL As String = "SELECT TypeHeaders.Name, TypeElements.Order, TypeElements.Side, " & _
                                    "TypeElements.Height, TypeElements.PN, TypeElements.PD, " & _
                                    "TypeElements.ID AS ElementID " & _
                                "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                                "INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID " & _
                                "WHERE (((TypeElements.Side)<>2) AND ((TypeElements.PN)<>[@PlaceHold0] " & _
                                "And (TypeElements.PN)<>[@placeHold1] And (TypeElements.PN)<>[@placeHold2] " & _
                                "And (TypeElements.PN)<>[@placeHold3]) AND ((Catalogs.Code)=[@CatCode]) " & _
                                "AND ((TypeHeaders.BaseHeight)<>15 And (TypeHeaders.BaseHeight)<>6)) " & _
                                "ORDER BY TypeHeaders.Name, TypeElements.Order, TypeElements.Side"

            Dim da As New OleDbDataAdapter(sSQL, conn)
            ' The case differs from the SQL text. That does not matter, because binding is by
            ' position.
            da.SelectCommand.Parameters.Add("@placeHold0", OleDbType.Char)
            ' The four values fill the four PN exclusions in order, and CatCode fills the catalog
            ' placeholder last. Passing the same value twice only repeats one exclusion.
            da.SelectCommand.Parameters("@placeHold0").Value = PlaceHold0
            da.SelectCommand.Parameters.Add("@placeHold1", OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold1").Value = placeHold1
            da.SelectCommand.Parameters.Add("@placeHold2", OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold2").Value = placeHold2
            da.SelectCommand.Parameters.Add("@placeHold3", OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold3").Value = placeHold3
            da.SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode

            Try
                da.Fill(ds, "TypeElements")
            Finally
                da.Dispose()
            End Try

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function

    ''' <summary>
    ''' Returns one row per finish of each remaining element, in the table "TypeElementOptions",
    ''' with the header's BaseHeight repeated on every row. Because of the inner join, elements with
    ''' no finishes produce no rows here.
    ''' </summary>
    Public Function GetTypeElementOptions(ByVal PlaceHold0 As String, ByVal placeHold1 As String, _
                                            ByVal placeHold2 As String, ByVal placeHold3 As String, _
                                            ByVal CatCode As String) As DataSet
        Try
            ' Uses the same filters as GetTypeElements. ElementID appears in both tables, so each
            ' option row can be matched to its element row.
            Dim sSQL As String = "SELECT TypeHeaders.Name, TypeElements.ID AS ElementID, TypeElements.PN, " & _
                                    "TypeElemFinishes.Order AS OptionOrder, TypeElemFinishes.Code, " & _
                                    "TypeElemFinishes.Description, TypeElemFinishes.GroupDescr, " & _
                                    "TypeElemFinishes.Upcharge, TypeElements.PD, TypeHeaders.BaseHeight, TypeElemFinishes.Level " & _
                                "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                                "INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) " & _
                                "ON TypeHeaders.ID = TypeElements.TypeID " & _
                                "WHERE (((TypeElements.PN)<>[@placeHold0] And (TypeElements.PN)<>[@placeHold1] " & _
                                "And (TypeElements.PN)<>[@placeHold2] And (TypeElements.PN)<>[@placeHold3]) " & _
                                "AND ((TypeHeaders.BaseHeight)<>6 And (TypeHeaders.BaseHeight)<>15) " & _
                                "AND ((TypeElements.Side)<>2) AND ((Catalogs.Code)=[@CatCode])) " & _
                                "ORDER BY TypeHeaders.Name, TypeElements.ID, TypeElemFinishes.Order, TypeElements.Order, " & _
                                "TypeElements.Side, TypeElemFinishes.Level"

            Dim da As New OleDbDataAdapter(sSQL, conn)
            ' Parameter order follows the SQL: the four PN exclusions, then the catalog code.
            da.SelectCommand.Parameters.Add("@placeHold0", OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold0").Value = PlaceHold0
            da.SelectCommand.Parameters.Add("@placeHold1", OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold1").Value = placeHold1
            da.SelectCommand.Parameters.Add("@placeHold2", OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold2").Value = placeHold2
            da.SelectCommand.Parameters.Add("@placeHold3", OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold3").Value = placeHold3
            da.SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode

            Try
                ' Rows are sorted by header name and element ID first. Element order and side
                ' therefore only break ties inside one element, and each element's finishes stay
                ' grouped by option order and then level.
                da.Fill(ds, "TypeElementOptions")
            Finally
                da.Dispose()
            End Try

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function
End Class
