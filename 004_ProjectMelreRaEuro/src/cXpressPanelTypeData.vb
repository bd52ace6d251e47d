' Loads panel catalog data from a Jet database file into a single DataSet owned by the instance.
' Each public Get method builds a fixed Access SQL query restricted to the ELE and TQL catalogs,
' fills the rows into a named table of that DataSet through an OleDbDataAdapter, and returns the
' same DataSet, so a caller sees every table loaded so far. After each query the connection is
' closed, disposed and replaced by a fresh one from GetConnection. Because of this, the methods
' can be called in any order. The constructor also publishes the instance through the shared
' DataModule field.
Imports System.Data
Imports System.Data.OleDb

Public Class cXpressPanelTypeData
    ''' <summary>
    ''' Path of the database file, used as the Data Source of every connection this class builds.
    ''' </summary>
    Private mDataPath As String
    ''' <summary>
    ''' Replaced after every query, so it always holds a connection object that has not been
    ''' disposed yet.
    ''' </summary>
    Private conn As OleDbConnection
    ''' <summary>
    ''' Created once per instance and shared by all Get methods; each one adds or extends its own
    ''' table and returns this same object, never a copy.
    ''' </summary>
    Private ds As New DataSet()
    ''' <summary>
    ''' Points to the most recently constructed instance; constructing another one overwrites it.
    ''' </summary>
    Public Shared DataModule As cXpressPanelTypeData
    Public Sub New(ByVal sDatapath As String)
        mDataPath = sDatapath
        DataModule = Me
        ' Ready before the first Get call; Fill opens and closes it on demand, so it is not opened
        ' here.
        conn = GetConnection()
    End Sub

    ''' <summary>
    ''' Builds a Jet 4.0 OLE DB connection to mDataPath; no other connection settings are given.
    ''' </summary>
    Private Function GetConnection() As OleDbConnection
        Return New OleDbConnection( _
        "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mDataPath)
    End Function

    Public Function GetPanelTypes() As DataSet
        Return GetPanelTypes(mDeclare.CatalogCode)
    End Function

    Public Function GetPanelTypes(ByVal CateCode As String) As DataSet

        Dim SQLString As String

        Try
            ' Only the two catalog codes written into the text are matched; one row per type
            ' header of those catalogs, sorted by name.
            SQLString = "SELECT TypeHeaders.Name, TypeHeaders.Description, TypeHeaders.Type, " _
                    & "TypeHeaders.BaseHeight, Catalogs.Code " _
                    & "FROM Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID " _
                    & "WHERE ((Catalogs.Code) = ""ELE"" Or (Catalogs.Code) = ""TQL"")  " _
                    & "ORDER BY TypeHeaders.Name"

            ' The adapter runs its select command on the shared connection; Fill opens that
            ' connection if it is closed and closes it again afterwards.
            Dim ad As New OleDbDataAdapter(SQLString, conn)

            Try
                ' If "panelTypes" already exists from an earlier call, the new rows are appended
                ' to it, because Fill adds rows and no key is defined for the table here.
                ad.Fill(ds, "panelTypes")
            Finally
                ad.Dispose()
            End Try

            ' The Finally block still runs after this Return, so the caller gets the DataSet with
            ' the connection already replaced.
            Return ds

        Finally
            conn.Close()
            conn.Dispose()
            ' A disposed connection cannot be opened again, so a new one is built here; without it
            ' the next Get call would fail on the Fill.
            conn = GetConnection()
        End Try

    End Function

    Public Function GetPanelFrameOptions() As DataSet
        Dim SQLString As String

        Try

            ' Rows are one per finish of each item with a nonzero Type. ON is bracketed because it
            ' is an SQL keyword, and the Jet dialect needs the parentheses around the first join
            ' when a second join follows. The sort keeps each item's finishes together, in Order
            ' then Level.
            SQLString = "SELECT Items.PanelTypeName, Finishes.Code AS [ON], " _
                                & "Finishes.Description AS OD, " _
                                & "Finishes.Upcharge AS UL, " _
                                & "Finishes.Order, Finishes.GroupDescr AS OG, " _
                                & "Items.Description AS PD, Finishes.Level, Items.PN " _
                                & "FROM (Catalogs INNER JOIN Items ON Catalogs.ID = Items.CatalogID) " _
                                & "INNER JOIN Finishes ON Items.ID = Finishes.Link_ID " _
                                & "WHERE(((Items.Type) <> 0) And ((Catalogs.Code) = ""ELE"" Or (Catalogs.Code) = ""TQL"")) " _
                                & "ORDER BY Items.PanelTypeName, Items.ID, Finishes.Order, Finishes.Level "
            Dim ad As New OleDbDataAdapter(SQLString, conn)

            Try

                ' Stored as "PanelFrameOptions" next to any tables already in ds.
                ad.Fill(ds, "PanelFrameOptions")
            Finally
                ad.Dispose()
            End Try

            Return ds

        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function

    Public Function GetAddOnPanels(ByVal KPOW1 As String, ByVal KPOW2 As String, ByVal KPOW3 As String, ByVal KPOF1 As String, ByVal KPOF2 As String, ByVal KPOF3 As String) As DataSet
        Dim SQLString As String

        Try
            ' Returns the header name, height and order of every type element whose PN equals any
            ' of the six arguments. The bracketed names are not columns, so Jet reads them as
            ' parameters.
            SQLString = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElements.Height, TypeElements.Order " & _
                                               " FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                                                  "INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID " & _
            "WHERE (((TypeElements.PN)=[@KPOW1] Or (TypeElements.PN)=[@KPOW2]  Or (TypeElements.PN)=[@KPOW3] Or (TypeElements.PN)=[@KPOF1] Or (TypeElements.PN)=[@KPOF2] Or (TypeElements.PN)=[@KPOF3]) " & _
            "AND ((Catalogs.Code) = ""ELE"" Or (Catalogs.Code) = ""TQL"")) " & _
            "ORDER BY TypeHeaders.Name, TypeElements.Order"

            Dim ad As New OleDbDataAdapter(SQLString, conn)
            ' OleDb binds parameters by position, not by name, so the Add calls must follow the
            ' order of the placeholders in the text. Here the six tests sit in one OR list, so
            ' swapping two values leaves the rows unchanged, but a placeholder added elsewhere
            ' must be inserted at its matching position.
            ad.SelectCommand.Parameters.Add("@KPOW1", OleDbType.Char)
            ad.SelectCommand.Parameters("@KPOW1").Value = KPOW1

            ad.SelectCommand.Parameters.Add("@KPOW2", OleDbType.Char)
            ad.SelectCommand.Parameters("@KPOW2").Value = KPOW2

            ad.SelectCommand.Parameters.Add("@KPOW3", OleDbType.Char)
            ad.SelectCommand.Parameters("@KPOW3").Value = KPOW3

            ad.SelectCommand.Parameters.Add("@KPOF1", OleDbType.Char)
            ad.SelectCommand.Parameters("@KPOF1").Value = KPOF1

            ad.SelectCommand.Parameters.Add("@KPOF2", OleDbType.Char)
            ad.SelectCommand.Parameters("@KPOF2").Value = KPOF2

            ad.SelectCommand.Parameters.Add("@KPOF3", OleDbType.Char)
            ad.SelectCommand.Parameters("@KPOF3").Value = KPOF3

            Try

                ' For example, if PN P1 appears in two type headers, this table gets two rows,
                ' sorted by header name and then element Order.
                ad.Fill(ds, "AddOnPanels")

            Finally
                ad.Dispose()
            End Try

            Return ds

        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function

    Public Function GetAddOnPanelOptions(ByVal KPOW1 As String, ByVal KPOW2 As String, ByVal KPOW3 As String, ByVal KPOF1 As String, ByVal KPOF2 As String, ByVal KPOF3 As String) As DataSet
        Dim SQLString As String

        Try
            ' The filter is the same as in GetAddOnPanels, joined to each element's finishes.
            ' TypeElemFinishes.Order and TypeElements.Order are renamed to OptionOrder and
            ' VerticalOrder, so the result keeps them as two distinctly named columns.
            SQLString = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElemFinishes.Order AS OptionOrder, " & _
                        "TypeElemFinishes.Code, TypeElemFinishes.Description, TypeElemFinishes.GroupDescr," & _
                        " TypeElemFinishes.Upcharge, TypeElements.PD, " & _
                        "TypeElements.Order AS VerticalOrder, TypeElemFinishes.Level " & _
                        "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                            "INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) " & _
                        "ON TypeHeaders.ID = TypeElements.TypeID " & _
                        "WHERE (((TypeElements.PN)=[@KPOW1] Or (TypeElements.PN)=[@KPOW2] Or (TypeElements.PN)=[@KPOW3] Or (TypeElements.PN)=[@KPOF1] Or (TypeElements.PN)=[@KPOF2] Or (TypeElements.PN)=[@KPOF3]) " & _
                        "AND ((Catalogs.Code) = ""ELE"" Or (Catalogs.Code) = ""TQL"")) " & _
                        " ORDER BY TypeHeaders.Name, TypeElements.ID, TypeElemFinishes.Order, TypeElements.Order, TypeElemFinishes.Level"

            ' The six values are added in the same order as the placeholders appear, as the
            ' binding by position requires.
            Dim ad As New OleDbDataAdapter(SQLString, conn)
            ad.SelectCommand.Parameters.Add("@KPOW1", OleDbType.Char)
            ad.SelectCommand.Parameters("@KPOW1").Value = KPOW1

            ad.SelectCommand.Parameters.Add("@KPOW2", OleDbType.Char)
            ad.SelectCommand.Parameters("@KPOW2").Value = KPOW2

            ad.SelectCommand.Parameters.Add("@KPOW3", OleDbType.Char)
            ad.SelectCommand.Parameters("@KPOW3").Value = KPOW3

            ad.SelectCommand.Parameters.Add("@KPOF1", OleDbType.Char)
            ad.SelectCommand.Parameters("@KPOF1").Value = KPOF1

            ad.SelectCommand.Parameters.Add("@KPOF2", OleDbType.Char)
            ad.SelectCommand.Parameters("@KPOF2").Value = KPOF2

            ad.SelectCommand.Parameters.Add("@KPOF3", OleDbType.Char)
            ad.SelectCommand.Parameters("@KPOF3").Value = KPOF3

            Try

                ad.Fill(ds, "AddOnPanelOptions")

            Finally
                ad.Dispose()
            End Try

            Return ds

        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function

    Public Function GetTopTrim(ByVal ST As String, ByVal SQR As String) As DataSet
        Dim SQLString As String

        Try

            ' Selects elements whose PN equals either argument. The placeholders are unbracketed
            ' here, and Jet still treats them as parameters because no column has those names.
            ' With no ORDER BY, the row order is whatever the engine returns.
            SQLString = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElements.PD " & _
                        "FROM Catalogs INNER JOIN (TypeHeaders " & _
                        "INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID) " & _
                        "ON Catalogs.ID = TypeHeaders.CatalogID " & _
            "WHERE (((TypeElements.PN)=@ST Or (TypeElements.PN)=@SQR) " & _
                        "AND ((Catalogs.Code) = ""ELE"" Or (Catalogs.Code) = ""TQL"")) "

            ' Bound in text order: the first Add fills @ST and the second fills @SQR.
            Dim ad As New OleDbDataAdapter(SQLString, conn)
            ad.SelectCommand.Parameters.Add("@ST", OleDbType.Char)
            ad.SelectCommand.Parameters("@ST").Value = ST

            ad.SelectCommand.Parameters.Add("@SQR", OleDbType.Char)
            ad.SelectCommand.Parameters("@SQR").Value = SQR

            Try

                ad.Fill(ds, "Toptrim")

            Finally
                ad.Dispose()
            End Try

            Return ds

        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function

    Public Function GetTopTrimOptions(ByVal ST As String, ByVal SQR As String) As DataSet
        Dim SQLString As String

        Try
            ' The filter matches GetTopTrim, joined to the finishes of each element. Only one
            ' Order column is selected, so no alias is needed.
            SQLString = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElemFinishes.Order, " & _
                        "TypeElemFinishes.Code, TypeElemFinishes.Description, TypeElemFinishes.GroupDescr," & _
                        " TypeElemFinishes.Upcharge, TypeElements.PD, " & _
                        "TypeElemFinishes.Level " & _
                        "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                            "INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) " & _
                        "ON TypeHeaders.ID = TypeElements.TypeID " & _
                    "WHERE (((TypeElements.PN)=[@ST] Or (TypeElements.PN)=[@SQR]) " & _
                        "AND ((Catalogs.Code) = ""ELE"" Or (Catalogs.Code) = ""TQL"")) " & _
                        "ORDER BY TypeHeaders.Name, TypeElements.ID, TypeElemFinishes.Order, TypeElemFinishes.Level"

            Dim ad As New OleDbDataAdapter(SQLString, conn)
            ad.SelectCommand.Parameters.Add("@ST", OleDbType.Char)
            ad.SelectCommand.Parameters("@ST").Value = ST

            ad.SelectCommand.Parameters.Add("@SQR", OleDbType.Char)
            ad.SelectCommand.Parameters("@SQR").Value = SQR

            Try

                ' Named "ToptrimOptions", which keeps it apart from the "Toptrim" table in the
                ' same DataSet.
                ad.Fill(ds, "ToptrimOptions")

            Finally
                ad.Dispose()
            End Try

            Return ds

        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function


    Public Function GetTypeElements(ByVal PlaceHold0 As String, ByVal placeHold1 As String, ByVal placeHold2 As String, ByVal placeHold3 As String) As DataSet
        Dim SQLString As String

        Try
            ' Excludes elements whose Side is 2 and elements whose PN equals any of the four
            ' arguments. Because <> with a Null on either side is not true, rows with a Null PN or
            ' Side are also dropped, and so are all rows if an argument is Null.
            SQLString = "SELECT TypeHeaders.Name, TypeElements.Order, TypeElements.Side, TypeElements.Height," & _
                        " TypeElements.PN, TypeElements.PD, TypeElements.ID AS ElementID " & _
            "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
            "INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID " & _
            "WHERE (((TypeElements.Side)<>2) AND " & _
                "((TypeElements.PN)<>[@PlaceHold0] And (TypeElements.PN)<>[@placeHold1] And (TypeElements.PN)<>[@placeHold2] And (TypeElements.PN)<>[@placeHold3]) AND " & _
            "((Catalogs.Code) = ""ELE"" Or (Catalogs.Code) = ""TQL"")) " & _
            "ORDER BY TypeHeaders.Name, TypeElements.Order, TypeElements.Side"

            Dim ad As New OleDbDataAdapter(SQLString, conn)
            ' The names differ in case from the placeholders in the text, which does not matter
            ' since binding is by position.
            ad.SelectCommand.Parameters.Add("@placeHold0", OleDbType.Char)
            ad.SelectCommand.Parameters("@placeHold0").Value = PlaceHold0

            ad.SelectCommand.Parameters.Add("@placeHold1", OleDbType.Char)
            ad.SelectCommand.Parameters("@placeHold1").Value = placeHold1

            ad.SelectCommand.Parameters.Add("@placeHold2", OleDbType.Char)
            ad.SelectCommand.Parameters("@placeHold2").Value = placeHold2

            ad.SelectCommand.Parameters.Add("@placeHold3", OleDbType.Char)
            ad.SelectCommand.Parameters("@placeHold3").Value = placeHold3

            Try

                ' ElementID is the aliased TypeElements.ID, so it can be matched against the ID
                ' column of "TypeElementOptions".
                ad.Fill(ds, "TypeElements")

            Finally
                ad.Dispose()
            End Try

            Return ds

        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function

    Public Function GetTypeElementOptions(ByVal PlaceHold0 As String, ByVal placeHold1 As String, ByVal placeHold2 As String, ByVal placeHold3 As String) As DataSet
        Dim SQLString As String

        Try
            ' The exclusions match GetTypeElements, and type headers whose BaseHeight is 6 are
            ' also left out. Within a header, elements are listed by descending ID, and each
            ' element's finishes follow in Order then Level.
            SQLString = "SELECT TypeHeaders.Name, TypeElements.ID, TypeElements.PN, " & _
                        "TypeElemFinishes.Order AS OptionOrder, TypeElemFinishes.Code AS [ON], " & _
                        "TypeElemFinishes.Description AS OD, TypeElemFinishes.GroupDescr AS OG, " & _
                        "TypeElemFinishes.Upcharge AS UL, TypeElements.PD, TypeElemFinishes.Level " & _
            "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                        "INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) " & _
            "ON TypeHeaders.ID = TypeElements.TypeID " & _
            "WHERE (((TypeElements.PN)<>[@placeHold0] And (TypeElements.PN)<>[@placeHold1] And (TypeElements.PN)<>[@placeHold2] And (TypeElements.PN)<>[@placeHold3]) AND " & _
                "((TypeHeaders.BaseHeight)<>6 ) AND ((TypeElements.Side)<>2) AND " & _
                      "((Catalogs.Code) = ""ELE"" Or (Catalogs.Code) = ""TQL"")) " & _
            "ORDER BY TypeHeaders.Name, TypeElements.ID DESC , TypeElemFinishes.Order, " & _
            "TypeElemFinishes.Level, TypeElements.Order, TypeElements.Side"

            Dim ad As New OleDbDataAdapter(SQLString, conn)
            ad.SelectCommand.Parameters.Add("@placeHold0", OleDbType.Char)
            ad.SelectCommand.Parameters("@placeHold0").Value = PlaceHold0

            ad.SelectCommand.Parameters.Add("@placeHold1", OleDbType.Char)
            ad.SelectCommand.Parameters("@placeHold1").Value = placeHold1

            ad.SelectCommand.Parameters.Add("@placeHold2", OleDbType.Char)
            ad.SelectCommand.Parameters("@placeHold2").Value = placeHold2

            ad.SelectCommand.Parameters.Add("@placeHold3", OleDbType.Char)
            ad.SelectCommand.Parameters("@placeHold3").Value = placeHold3

            Try

                ' Each row pairs one element with one of its finishes, so an element with three
                ' finishes contributes three rows.
                ad.Fill(ds, "TypeElementOptions")

            Finally
                ad.Dispose()
            End Try

            Return ds

        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function

End Class
