' Reads panel catalogue data from a Jet OLE DB database file into one DataSet held by the
' instance, and returns that DataSet from every query. The constructor records the file path,
' publishes the instance through the shared DataModule field and creates an unopened connection.
' Each Get method builds a SELECT limited to catalogs coded TLE or TQL and binds its string
' arguments as Char parameters. It then fills a named table in the shared DataSet, and in a
' Finally block disposes the connection and creates a new one. Tables therefore build up in the
' same DataSet across calls, and callers read them by table name.
Imports System.Data.OleDb

Public Class cXpressPanelTypeData
#Region " Error trap and definitions "
    ''' <summary>
    ''' Read each time GetConnection builds a connection string, so it must be set before the first
    ''' connection is made.
    ''' </summary>
    Dim mDataPath As String
#End Region

#Region " DataModule instance "
    ''' <summary>
    ''' Replaced by a new, unopened connection at the end of every Get method.
    ''' </summary>
    Dim conn As OleDbConnection
    ''' <summary>
    ''' Shared by all Get methods. Each Fill creates its named table on first use and appends rows
    ''' to it afterwards, so calling GetTopTrim twice with arguments that match 2 rows leaves 4 rows
    ''' in Toptrim.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' The path is assigned first because GetConnection builds the connection string from it.
    ''' DataModule is then pointed at this instance, so the most recently constructed instance is
    ''' the one reachable through it.
    ''' </summary>
    Public Sub New(ByVal sDatapath As String)
        mDataPath = sDatapath
        'Get a reference to this module instance
        DataModule = Me
        conn = GetConnection()
    End Sub

    Private Function GetConnection() As OleDbConnection
        ' Uses the Jet 4.0 OLE DB provider on the stored path; no other connection settings are
        ' given.
        Return New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mDataPath)
    End Function

    ' Accessor for the DataModule instance
    Public Shared DataModule As cXpressPanelTypeData
#End Region

#Region " DataReader retrieval routine "

    Public Function GetPanelTypes() As DataSet
        Return GetPanelTypes(mDeclare.CatalogCode)
    End Function

    Public Function GetPanelTypes(ByVal CateCode As String) As DataSet
        Try
            ' Lists TLE and TQL panel type headers ordered by name, with each row's catalog code.
            Dim sql As String = "SELECT TypeHeaders.Name, TypeHeaders.Description, TypeHeaders.Type, TypeHeaders.BaseHeight, Catalogs.Code FROM Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID WHERE ((Catalogs.Code) = ""TLE"" Or (Catalogs.Code) = ""TQL"") " & " ORDER BY TypeHeaders.Name"

            ' Data Adapter to cover things
            Dim adapter As New OleDbDataAdapter(sql, conn)
            Try
                ' Fill opens the closed connection for the query and closes it again, so no
                ' explicit Open is needed.
                adapter.Fill(ds, "panelTypes")
            Finally
                adapter.Dispose()
            End Try
            ' The Finally block runs after the return value is taken, so the caller still gets the
            ' DataSet while the connection is replaced.
            Return ds
        Finally
            ' Runs both on success and on any exception, which is not caught here and reaches the
            ' caller. Either way the next call finds a new connection object.
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function

    Public Function GetPanelFrameOptions() As DataSet
        Try
            ' Joins each item to its finishes by Link_ID and skips items whose Type is 0. Rows are
            ' grouped by panel type name and item, then sorted by finish order and level. ON is
            ' bracketed because it is an SQL keyword, and the aliases ON, OD, OG and UL are the
            ' same names that GetTypeElementOptions uses.
            Dim sql As String = "SELECT Items.PanelTypeName, Finishes.Code AS [ON], Finishes.Description AS OD, Finishes.Upcharge AS UL, Finishes.Order, Finishes.GroupDescr AS OG, Items.Description AS PD, Finishes.Level, Items.PN FROM (Catalogs INNER JOIN Items ON Catalogs.ID = Items.CatalogID) INNER JOIN Finishes ON Items.ID = Finishes.Link_ID WHERE(((Items.Type) <> 0) And ((Catalogs.Code) = ""TLE"" Or (Catalogs.Code) = ""TQL"")) ORDER BY Items.PanelTypeName, Items.ID, Finishes.Order, Finishes.Level "

            ' Data Adapter to cover things
            Dim adapter As New OleDbDataAdapter(sql, conn)
            Try
                adapter.Fill(ds, "PanelFrameOptions")
            Finally
                adapter.Dispose()
            End Try
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function

    ''' <summary>
    ''' Returns elements whose part number equals any of the six arguments, ordered by header name
    ''' and element order. A row that matches several arguments still appears once, because the
    ''' tests are joined by Or.
    ''' </summary>
    Public Function GetAddOnPanels(ByVal KPOW1 As String, ByVal KPOW2 As String, ByVal KPOW3 As String, ByVal KPOF1 As String, ByVal KPOF2 As String, ByVal KPOF3 As String) As DataSet
        Try
            'Create a Select command for the Data Adapter
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElements.Height, TypeElements.Order " & " FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID WHERE (((TypeElements.PN)=[@KPOW1] Or (TypeElements.PN)=[@KPOW2]  Or (TypeElements.PN)=[@KPOW3] Or (TypeElements.PN)=[@KPOF1] Or (TypeElements.PN)=[@KPOF2] Or (TypeElements.PN)=[@KPOF3]) AND ((Catalogs.Code) = ""TLE"" Or (Catalogs.Code) = ""TQL""))" & " ORDER BY TypeHeaders.Name, TypeElements.Order"

            ' Data Adapter to cover things
            Dim adapter As New OleDbDataAdapter(sql, conn)
            'Add parameter
            adapter.SelectCommand.Parameters.Add("@KPOW1", OleDbType.Char)
            ' OLE DB parameters bind by position, not by the bracketed names in the SQL, so the
            ' Add calls must follow the order of the markers. If one is missing, Jet reports that
            ' no value was given for a required parameter.
            adapter.SelectCommand.Parameters.Item("@KPOW1").Value = KPOW1
            adapter.SelectCommand.Parameters.Add("@KPOW2", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@KPOW2").Value = KPOW2
            adapter.SelectCommand.Parameters.Add("@KPOW3", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@KPOW3").Value = KPOW3
            adapter.SelectCommand.Parameters.Add("@KPOF1", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@KPOF1").Value = KPOF1
            adapter.SelectCommand.Parameters.Add("@KPOF2", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@KPOF2").Value = KPOF2
            adapter.SelectCommand.Parameters.Add("@KPOF3", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@KPOF3").Value = KPOF3
            Try
                adapter.Fill(ds, "AddOnPanels")
            Finally
                adapter.Dispose()
            End Try
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function


    ''' <summary>
    ''' Uses the same element filter as GetAddOnPanels and joins each element to its finishes. Both
    ''' Order columns are selected, so the aliases OptionOrder and VerticalOrder keep them apart in
    ''' the table.
    ''' </summary>
    Public Function GetAddOnPanelOptions(ByVal KPOW1 As String, ByVal KPOW2 As String, ByVal KPOW3 As String, ByVal KPOF1 As String, ByVal KPOF2 As String, ByVal KPOF3 As String) As DataSet
        Try
            'Create a Select command for the Data Adapter
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElemFinishes.Order AS OptionOrder, TypeElemFinishes.Code, TypeElemFinishes.Description, TypeElemFinishes.GroupDescr, TypeElemFinishes.Upcharge, TypeElements.PD, TypeElements.Order AS VerticalOrder, TypeElemFinishes.Level FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) ON TypeHeaders.ID = TypeElements.TypeID WHERE (((TypeElements.PN)=[@KPOW1] Or (TypeElements.PN)=[@KPOW2] Or (TypeElements.PN)=[@KPOW3] Or (TypeElements.PN)=[@KPOF1] Or (TypeElements.PN)=[@KPOF2] Or (TypeElements.PN)=[@KPOF3]) AND ((Catalogs.Code) = ""TLE"" Or (Catalogs.Code) = ""TQL""))  ORDER BY TypeHeaders.Name, TypeElements.ID, TypeElemFinishes.Order, TypeElements.Order, TypeElemFinishes.Level"

            ' Data Adapter to cover things
            Dim adapter As New OleDbDataAdapter(sql, conn)
            'Add parameter
            adapter.SelectCommand.Parameters.Add("@KPOW1", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@KPOW1").Value = KPOW1
            adapter.SelectCommand.Parameters.Add("@KPOW2", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@KPOW2").Value = KPOW2
            adapter.SelectCommand.Parameters.Add("@KPOW3", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@KPOW3").Value = KPOW3
            adapter.SelectCommand.Parameters.Add("@KPOF1", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@KPOF1").Value = KPOF1
            adapter.SelectCommand.Parameters.Add("@KPOF2", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@KPOF2").Value = KPOF2
            adapter.SelectCommand.Parameters.Add("@KPOF3", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@KPOF3").Value = KPOF3
            Try
                adapter.Fill(ds, "AddOnPanelOptions")
            Finally
                adapter.Dispose()
            End Try
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function

    ''' <summary>
    ''' Finds elements whose part number equals either argument. There is no ORDER BY, so rows come
    ''' in whatever order Jet returns them.
    ''' </summary>
    Public Function GetTopTrim(ByVal ST As String, ByVal SQR As String) As DataSet
        Try
            'Create a Select command for the Data Adapter
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElements.PD FROM Catalogs INNER JOIN (TypeHeaders INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID) ON Catalogs.ID = TypeHeaders.CatalogID WHERE (((TypeElements.PN)=@ST Or (TypeElements.PN)=@SQR) AND ((Catalogs.Code) = ""TLE"" Or (Catalogs.Code) = ""TQL"")) "
            ' Data Adapter to cover things
            Dim adapter As New OleDbDataAdapter(sql, conn)
            'Add parameter
            adapter.SelectCommand.Parameters.Add("@ST", OleDbType.Char)
            ' The markers @ST and @SQR are unbracketed here. Jet still treats them as parameters
            ' because they name no column, and they bind by position.
            adapter.SelectCommand.Parameters.Item("@ST").Value = ST
            adapter.SelectCommand.Parameters.Add("@SQR", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@SQR").Value = SQR
            Try
                adapter.Fill(ds, "Toptrim")
            Finally
                adapter.Dispose()
            End Try
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function

    ''' <summary>
    ''' Returns the finish rows for the elements GetTopTrim finds, ordered by header, element,
    ''' finish order and level. Its single Order column keeps the name Order.
    ''' </summary>
    Public Function GetTopTrimOptions(ByVal ST As String, ByVal SQR As String) As DataSet
        Try
            'Create a Select command for the Data Adapter
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElemFinishes.Order, TypeElemFinishes.Code, TypeElemFinishes.Description, TypeElemFinishes.GroupDescr, TypeElemFinishes.Upcharge, TypeElements.PD, TypeElemFinishes.Level FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) ON TypeHeaders.ID = TypeElements.TypeID WHERE (((TypeElements.PN)=[@ST] Or (TypeElements.PN)=[@SQR]) AND ((Catalogs.Code) = ""TLE"" Or (Catalogs.Code) = ""TQL"")) ORDER BY TypeHeaders.Name, TypeElements.ID, TypeElemFinishes.Order, TypeElemFinishes.Level"

            ' Data Adapter to cover things
            Dim adapter As New OleDbDataAdapter(sql, conn)
            'Add parameter
            adapter.SelectCommand.Parameters.Add("@ST", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@ST").Value = ST
            adapter.SelectCommand.Parameters.Add("@SQR", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@SQR").Value = SQR
            Try
                adapter.Fill(ds, "ToptrimOptions")
            Finally
                adapter.Dispose()
            End Try
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function


    Public Function GetTypeElements(ByVal PlaceHold0 As String, ByVal placeHold1 As String, ByVal placeHold2 As String, ByVal placeHold3 As String) As DataSet
        Try
            ' Keeps elements whose Side is not 2 and whose part number differs from all four
            ' arguments. Under SQL comparison rules a Null part number makes each <> test unknown,
            ' so such elements are dropped as well.
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.Order, TypeElements.Side, TypeElements.Height, TypeElements.PN, TypeElements.PD, TypeElements.ID AS ElementID FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID WHERE (((TypeElements.Side)<>2) AND ((TypeElements.PN)<>[@PlaceHold0] And (TypeElements.PN)<>[@placeHold1] And (TypeElements.PN)<>[@placeHold2] And (TypeElements.PN)<>[@placeHold3]) AND ((Catalogs.Code) = ""TLE"" Or (Catalogs.Code) = ""TQL"")) ORDER BY TypeHeaders.Name, TypeElements.Order, TypeElements.Side"

            ' Data Adapter to cover things
            Dim adapter As New OleDbDataAdapter(sql, conn)
            ' These names differ in case from the SQL markers, which does not matter because
            ' binding is by position. The Item lookups use the same spelling as the Add calls.
            adapter.SelectCommand.Parameters.Add("@placeHold0", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@placeHold0").Value = PlaceHold0
            adapter.SelectCommand.Parameters.Add("@placeHold1", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@placeHold1").Value = placeHold1
            adapter.SelectCommand.Parameters.Add("@placeHold2", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@placeHold2").Value = placeHold2
            adapter.SelectCommand.Parameters.Add("@placeHold3", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@placeHold3").Value = placeHold3
            Try
                adapter.Fill(ds, "TypeElements")
            Finally
                adapter.Dispose()
            End Try
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function

    Public Function GetTypeElementOptions(ByVal PlaceHold0 As String, ByVal placeHold1 As String, ByVal placeHold2 As String, ByVal placeHold3 As String) As DataSet
        Try
            ' Applies the same exclusions as GetTypeElements, also drops headers with BaseHeight
            ' 6, and joins the elements to their finishes. Element IDs sort in descending order
            ' within each header name.
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.ID, TypeElements.PN, TypeElemFinishes.Order AS OptionOrder, TypeElemFinishes.Code AS [ON], TypeElemFinishes.Description AS OD, TypeElemFinishes.GroupDescr AS OG, TypeElemFinishes.Upcharge AS UL, TypeElements.PD, TypeElemFinishes.Level FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) ON TypeHeaders.ID = TypeElements.TypeID WHERE (((TypeElements.PN)<>[@placeHold0] And (TypeElements.PN)<>[@placeHold1] And (TypeElements.PN)<>[@placeHold2] And (TypeElements.PN)<>[@placeHold3]) AND ((TypeHeaders.BaseHeight)<>6 ) AND ((TypeElements.Side)<>2) AND ((Catalogs.Code) = ""TLE"" Or (Catalogs.Code) = ""TQL"")) ORDER BY TypeHeaders.Name, TypeElements.ID DESC , TypeElemFinishes.Order, TypeElemFinishes.Level, TypeElements.Order, TypeElements.Side"

            ' Data Adapter to cover things
            Dim adapter As New OleDbDataAdapter(sql, conn)
            adapter.SelectCommand.Parameters.Add("@placeHold0", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@placeHold0").Value = PlaceHold0
            adapter.SelectCommand.Parameters.Add("@placeHold1", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@placeHold1").Value = placeHold1
            adapter.SelectCommand.Parameters.Add("@placeHold2", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@placeHold2").Value = placeHold2
            adapter.SelectCommand.Parameters.Add("@placeHold3", OleDbType.Char)
            adapter.SelectCommand.Parameters.Item("@placeHold3").Value = placeHold3
            Try
                adapter.Fill(ds, "TypeElementOptions")
            Finally
                adapter.Dispose()
            End Try
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function

#End Region


End Class
