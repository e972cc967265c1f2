Imports WinPumperPal_DataAccessPkg

''' <summary>
''' Every lease is filled in through one shared set of inserts, so the two tests below differ only
''' in the Fill method they call. The leases are A1 (no operator or status), B2 (operator, status
''' PR) and C3 (operator, status PA), with SortOrder 1 to 3.
''' </summary>
Public Class ReportLeaseLookupTests

    ''' <summary>
    ''' Inserts the three leases into an empty route, then returns a report adapter whose connection
    ''' points at that route's file.
    ''' </summary>
    Private Shared Function prvFilledRoute(route As RouteDatabase) As DSWinPumperPalReportsTableAdapters.ReportLeaseLookupTableAdapter
        Dim sdb As New SqlDBCE(route.ConnectionString)
        sdb.ExecuteNonQuery("INSERT INTO Lease (PropertyNumber, LeaseName, Operator, Status, SortOrder) VALUES ('A1', 'Zeta', NULL, NULL, 1)", False)
        sdb.ExecuteNonQuery("INSERT INTO Lease (PropertyNumber, LeaseName, Operator, Status, SortOrder) VALUES ('B2', 'Alpha', 'Acme', 'PR', 2)", False)
        sdb.ExecuteNonQuery("INSERT INTO Lease (PropertyNumber, LeaseName, Operator, Status, SortOrder) VALUES ('C3', 'Mid', 'Bolt', 'PA', 3)", False)
        Dim ta As New DSWinPumperPalReportsTableAdapters.ReportLeaseLookupTableAdapter
        ta.Connection.ConnectionString = route.ConnectionString
        Return ta
    End Function

    Private Shared Function prvListed(dt As DSWinPumperPalReports.ReportLeaseLookupDataTable) As String()
        ' Flattens each row to N|OperatorLeaseName|LeaseName|PropertyNumber so that a whole list
        ' can be checked with one Assert.Equal. The two placeholder rows carry N 0 and property
        ' number 0, and leases carry N 1.
        Return dt.Select(Function(r) r.N & "|" & r.OperatorLeaseName & "|" & r.LeaseName & "|" & r.PropertyNumber).ToArray()
    End Function

    ' The autofill dialog and the report lease list: (All) and (None) first, then the active leases.
    <Fact>
    Public Sub FillListsAllAndNoneThenTheActiveLeasesByName()
        Using route As New RouteDatabase()
            Dim ds As New DSWinPumperPalReports
            prvFilledRoute(route).Fill(ds.ReportLeaseLookup)

            ' C3, status PA, is left out, while A1 with no status stays. OperatorLeaseName is
            ' "operator - name", or just the name when the operator is null. Alpha comes before
            ' Zeta even though Zeta's SortOrder is 1, so the order follows the names.
            Assert.Equal({"0|(All)|(All)|0", "0|(None)|(None)|0", "1|Acme - Alpha|Alpha|B2", "1|Zeta|Zeta|A1"}, prvListed(ds.ReportLeaseLookup))
        End Using
    End Sub

    ' The transfer dialog offers every lease, whatever its status.
    <Fact>
    Public Sub FillAllListsInactiveLeasesToo()
        Using route As New RouteDatabase()
            Dim ds As New DSWinPumperPalReports
            prvFilledRoute(route).FillAll(ds.ReportLeaseLookup)

            ' FillAll adds C3 back in, between Alpha and Zeta, in the same name order.
            Assert.Equal({"0|(All)|(All)|0", "0|(None)|(None)|0", "1|Acme - Alpha|Alpha|B2", "1|Bolt - Mid|Mid|C3", "1|Zeta|Zeta|A1"}, prvListed(ds.ReportLeaseLookup))
        End Using
    End Sub

End Class
