Imports System.Data.SqlServerCe
Imports WinPumperPal_DataAccessPkg

Public Class SqlDBCETests

    ' CheckLookup empties Lookup2 only where the route database has one.
    <Fact>
    Public Sub TableExistsTellsATableOfTheRouteFromAMissingOne()
        ' Each test gets its own route file built from the schema script, and Dispose deletes it.
        Using route As New RouteDatabase()
            Dim sdb As New SqlDBCE(route.ConnectionString)
            sdb.OpenConnection()
            ' Lookup2 is one of the script's tables. The check runs on an open connection, which
            ' is closed afterwards.
            Assert.True(sdb.TableExists("Lookup2"))
            Assert.False(sdb.TableExists("NoSuchTable"))
            sdb.CloseConnection()
        End Using
    End Sub

    ' The compressor and dehydrator reports take each lease's latest compressor equipment on or
    ' before the report's end date, through a date parameter.
    <Fact>
    Public Sub ExecuteDtWithParametersComparesTheDateParameterWithStoredDates()
        Using route As New RouteDatabase()
            Dim sdb As New SqlDBCE(route.ConnectionString)
            sdb.ExecuteNonQuery("INSERT INTO Lease (PropertyNumber, SortOrder) VALUES ('P1', 1)", False)
            ' One entry falls before the report's end date, one in its month and one after it. The
            ' dates are written as month/day/year text literals and stored as dates by the insert.
            For Each sDate As String In {"07/01/2009", "08/01/2009", "09/01/2009"}
                sdb.ExecuteNonQuery("INSERT INTO EquipmentCompressor (PropertyNumber, [Date]) VALUES ('P1', '" & sDate & "')", False)
            Next
            Dim parameters(0) As SqlCeParameter
            ' With an end date of 8/5/2009, the rows of 7/1 and 8/1 pass the filter and 9/1 does
            ' not.
            parameters(0) = New SqlCeParameter("@EQUIPDATE", #8/5/2009#)

            ' The inner query keeps the rows on or before the parameter, and the outer query
            ' groups them by lease. The result is one row per lease, holding its latest qualifying
            ' date.
            Dim dt As DataTable = sdb.ExecuteDtWithParameters("SELECT PropertyNumber,Max([Date]) as MostRecentDate FROM (SELECT PropertyNumber, [Date] FROM EquipmentCompressor WHERE [Date]<=@EQUIPDATE) AS dt GROUP BY PropertyNumber", parameters)
            sdb.CloseConnection()

            Assert.Equal(1, dt.Rows.Count)
            ' Max over 7/1 and 8/1 gives 8/1. This proves the parameter was compared as a date,
            ' not as text.
            Assert.Equal(#8/1/2009#, CDate(dt.Rows(0)("MostRecentDate")))
        End Using
    End Sub

    ' UpdateDataTable writes a table's rows through the adapter GetDa builds from the table's key.
    <Fact>
    Public Sub GetDaWritesNewChangedAndDeletedRowsByTheTablesKey()
        Using route As New RouteDatabase()
            Dim sdb As New SqlDBCE(route.ConnectionString)
            sdb.ExecuteNonQuery("INSERT INTO Lease (PropertyNumber, SortOrder) VALUES ('P1', 1)", False)
            ' FillSchema with SchemaType.Mapped gives the table the key read from the database.
            ' The adapter from GetDa uses that same key to find the rows it updates and deletes.
            Dim da As SqlCeDataAdapter = sdb.GetDa("Daily")
            Dim dt As New DataTable
            da.FillSchema(dt, SchemaType.Mapped)
            ' The key is composite, so the two rows below share the lease and differ only by date.
            Assert.Equal({"PropertyNumber", "Date"}, dt.PrimaryKey.Select(Function(c) c.ColumnName).ToArray())

            For Each dtm As Date In {#8/4/2009#, #8/5/2009#}
                Dim dr As DataRow = dt.NewRow
                dr("PropertyNumber") = "P1"
                dr("Date") = dtm
                dr("OilProduction") = 10
                dt.Rows.Add(dr)
            Next
            ' The first Update inserts both rows. The second sends one update (8/4 to 12.5) and
            ' one delete (8/5), each located by PropertyNumber and Date.
            da.Update(dt)
            dt.Rows(0)("OilProduction") = 12.5
            dt.Rows(1).Delete()
            da.Update(dt)

            Dim dtDaily As DataTable = sdb.ExecuteDt("SELECT [Date], OilProduction FROM Daily WHERE PropertyNumber = 'P1'")
            sdb.CloseConnection()
            Assert.Equal(1, dtDaily.Rows.Count)
            Assert.Equal(#8/4/2009#, CDate(dtDaily.Rows(0)("Date")))
            Assert.Equal(12.5, CDbl(dtDaily.Rows(0)("OilProduction")))
        End Using
    End Sub

    ' With ThrowErrors off, a failed statement or schema query is recorded in ErrorException, and
    ' the close in their Finally keeps it.
    <Fact>
    Public Sub ClosingAfterAFailedStatementKeepsItsError()
        Using route As New RouteDatabase()
            Dim sdb As New SqlDBCE(route.ConnectionString)
            ' With ThrowErrors off, the failing statement returns 0 instead of throwing, and the
            ' failure shows in ErrorOccurred.
            sdb.ThrowErrors = False
            Assert.Equal(0, sdb.ExecuteNonQuery("DELETE FROM NoSuchTable", False))
            Assert.True(sdb.ErrorOccurred)
        End Using
        ' This file does not exist, so GetColumns gets nothing back. The error still survives the
        ' close.
        Dim missing As New SqlDBCE("Data Source=" & Path.Combine(Path.GetTempPath(), "NoSuchRoute.sdf"))
        missing.ThrowErrors = False
        Assert.Null(missing.GetColumns("Lease"))
        Assert.True(missing.ErrorOccurred)
    End Sub

End Class
