Imports System.Reflection
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters

' The route DataSet's adapters on a route database made from WinPumperPal.sql by part 001.
Public Class TableAdapterTests

    ''' <summary>
    ''' Creates a designer adapter of type T and points its Connection at the test route. Connection
    ''' is read by reflection because the constraint only knows T as a Component. Each call makes a
    ''' new adapter, so a test can use several adapters on one file.
    ''' </summary>
    Private Shared Function prvAdapter(Of T As {New, Global.System.ComponentModel.Component})(route As RouteDatabase) As T
        Dim ta As New T
        Dim conn As System.Data.SqlServerCe.SqlCeConnection = CType(GetType(T).GetProperty("Connection").GetValue(ta), System.Data.SqlServerCe.SqlCeConnection)
        conn.ConnectionString = route.ConnectionString
        Return ta
    End Function

    Private Shared Sub prvAddLease(route As RouteDatabase, sPropertyNumber As String, sLeaseName As String)
        ' Writes one lease through its own adapter. SortOrder is Rows.Count + 1, taken on a new,
        ' empty table, so every lease added here gets SortOrder 1.
        Dim dt As New DSWinPumperPal.LeaseDataTable
        Dim dr As DSWinPumperPal.LeaseRow = dt.NewLeaseRow
        dr.PropertyNumber = sPropertyNumber
        dr.LeaseName = sLeaseName
        dr.SortOrder = dt.Rows.Count + 1
        ' Checked is True, which the Checked2 test below depends on.
        dr.Checked = True
        dt.AddLeaseRow(dr)
        prvAdapter(Of LeaseTableAdapter)(route).Update(dt)
    End Sub

    Private Shared Sub prvAddDaily(route As RouteDatabase, sPropertyNumber As String, dtmDate As Date, dOil As Double)
        ' Writes one Daily row holding only its key and OilProduction; every other column is left
        ' null.
        Dim dt As New DSWinPumperPal.DailyDataTable
        Dim dr As DSWinPumperPal.DailyRow = dt.NewDailyRow
        dr.PropertyNumber = sPropertyNumber
        dr._Date = dtmDate
        dr.OilProduction = dOil
        dt.AddDailyRow(dr)
        prvAdapter(Of DailyTableAdapter)(route).Update(dt)
    End Sub

    ' Add Lease and the daily gauge: rows written through their adapters come back by FillByID.
    <Fact>
    Public Sub LeaseAndDailyRowsWrittenThroughTheirAdaptersReadBackByID()
        Using route As New RouteDatabase()
            prvAddLease(route, "1001", "Smith #1")
            ' The row mixes a float, a single, a text gauge and a boolean, so the read-back checks
            ' several column types in one round trip.
            Dim dtDaily As New DSWinPumperPal.DailyDataTable
            Dim drDaily As DSWinPumperPal.DailyRow = dtDaily.NewDailyRow
            drDaily.PropertyNumber = "1001"
            drDaily._Date = #8/5/2009#
            drDaily.OilProduction = 12.5
            drDaily.HoursProduced = 24
            drDaily.TankGauge1 = "10-02"
            drDaily.CalcGas = True
            dtDaily.AddDailyRow(drDaily)
            prvAdapter(Of DailyTableAdapter)(route).Update(dtDaily)

            Dim dtLease As New DSWinPumperPal.LeaseDataTable
            ' Lease's FillByID takes the property number. Daily's FillByID takes the property
            ' number and the date, which is its whole key.
            prvAdapter(Of LeaseTableAdapter)(route).FillByID(dtLease, "1001")
            Dim dtRead As New DSWinPumperPal.DailyDataTable
            prvAdapter(Of DailyTableAdapter)(route).FillByID(dtRead, "1001", #8/5/2009#)

            Assert.Equal("Smith #1", dtLease(0).LeaseName)
            Assert.True(dtLease(0).Checked)
            Assert.Equal(1, dtRead.Count)
            Assert.Equal(#8/5/2009#, dtRead(0)._Date)
            Assert.Equal(12.5, dtRead(0).OilProduction)
            ' HoursProduced is a Single, so it is compared with 24.0F.
            Assert.Equal(24.0F, dtRead(0).HoursProduced)
            Assert.Equal("10-02", dtRead(0).TankGauge1)
            Assert.True(dtRead(0).CalcGas)
            ' GasProduction was never set and comes back null, not 0.
            Assert.True(dtRead(0).IsGasProductionNull)
        End Using
    End Sub

    ' The daily summary of a lease between two dates, both ends included.
    <Fact>
    Public Sub FillByLeaseAndDateRangeKeepsTheLeasesDaysInTheRange()
        Using route As New RouteDatabase()
            prvAddLease(route, "1001", "Smith #1")
            prvAddLease(route, "1002", "Jones #2")
            ' Lease 1001 gets six days, 8/1 to 8/6, with oil equal to the day number. Lease 1002's
            ' 99 on 8/3 checks that the lease filter works.
            For i As Integer = 1 To 6
                prvAddDaily(route, "1001", New Date(2009, 8, i), i)
            Next
            prvAddDaily(route, "1002", #8/3/2009#, 99)

            Dim dt As New DSWinPumperPal.DailyDataTable
            ' The range 8/2 to 8/5 keeps 2, 3, 4 and 5. 8/1 and 8/6 are outside it, and 99 belongs
            ' to another lease.
            prvAdapter(Of DailyTableAdapter)(route).FillByLeaseAndDateRange(dt, "1001", #8/2/2009#, #8/5/2009#)

            ' The values are sorted before comparing, so the test does not depend on the order of
            ' the fill.
            Assert.Equal({2.0, 3.0, 4.0, 5.0}, dt.Select(Function(r) r.OilProduction).OrderBy(Function(d) d).ToArray())
        End Using
    End Sub

    ' The equipment in force on a day is the latest entry on or before it (TOP (1) ... ORDER BY Date DESC).
    <Fact>
    Public Sub FillLastByIDTakesTheLatestEquipmentOnOrBeforeTheDay()
        Using route As New RouteDatabase()
            prvAddLease(route, "1001", "Smith #1")
            Dim dt As New DSWinPumperPal.EquipmentOtherDataTable
            ' OtherTreaters holds each entry's month name, which shows which row was picked. It is
            ' written with the current culture's month names.
            For Each dtm As Date In {#7/1/2009#, #8/1/2009#, #9/1/2009#}
                Dim dr As DSWinPumperPal.EquipmentOtherRow = dt.NewEquipmentOtherRow
                dr.PropertyNumber = "1001"
                dr._Date = dtm
                dr.OtherTreaters = dtm.ToString("MMMM")
                dt.AddEquipmentOtherRow(dr)
            Next
            Dim ta As EquipmentOtherTableAdapter = prvAdapter(Of EquipmentOtherTableAdapter)(route)
            ta.Update(dt)

            Dim dtLast As New DSWinPumperPal.EquipmentOtherDataTable
            ' For 8/5/2009, 7/1 and 8/1 are on or before the day and 9/1 is after it. The latest
            ' of the two is 8/1.
            ta.FillLastByID(dtLast, "1001", #8/5/2009#)

            Assert.Equal(1, dtLast.Count)
            Assert.Equal(#8/1/2009#, dtLast(0)._Date)
            Assert.Equal("August", dtLast(0).OtherTreaters)
        End Using
    End Sub

    ' Transfer Leases deletes the moved lease from the route: its data goes with it.
    <Fact>
    Public Sub DeleteRemovesTheLeaseAndItsRows()
        Using route As New RouteDatabase()
            prvAddLease(route, "1001", "Smith #1")
            prvAddLease(route, "1002", "Jones #2")
            prvAddDaily(route, "1001", #8/5/2009#, 1)
            prvAddDaily(route, "1002", #8/5/2009#, 2)
            Dim ta As LeaseTableAdapter = prvAdapter(Of LeaseTableAdapter)(route)

            ' Delete reports 1 row, even though lease 1001's Daily row goes as well, as the fill
            ' below shows.
            Assert.Equal(1, ta.Delete("1001"))

            ' CheckExistingLease returns a nullable count: 0 once the lease is gone, and 1 for the
            ' lease that stays.
            Assert.Equal(0, ta.CheckExistingLease("1001").Value)
            Assert.Equal(1, ta.CheckExistingLease("1002").Value)
            Dim dt As New DSWinPumperPal.DailyDataTable
            prvAdapter(Of DailyTableAdapter)(route).Fill(dt)
            ' Only lease 1002's daily row is left in Daily.
            Assert.Equal({"1002"}, dt.Select(Function(r) r.PropertyNumber).ToArray())
        End Using
    End Sub

    ' Change Property Number: the lease keeps its daily and equipment rows under the new number.
    <Fact>
    Public Sub ChangePropertyNumberCarriesTheLeasesRows()
        Using route As New RouteDatabase()
            prvAddLease(route, "1001", "Smith #1")
            prvAddDaily(route, "1001", #8/5/2009#, 7)
            Dim ta As LeaseTableAdapter = prvAdapter(Of LeaseTableAdapter)(route)

            ' The new property number comes first and the old one second.
            ta.ChangePropertyNumber("2001", "1001")

            Assert.Equal(0, ta.CheckExistingLease("1001").Value)
            Dim dt As New DSWinPumperPal.DailyDataTable
            prvAdapter(Of DailyTableAdapter)(route).FillByID(dt, "2001", #8/5/2009#)
            ' The 8/5 row is found under 2001 with its 7 barrels, so the daily row moved with the
            ' lease.
            Assert.Equal(7.0, dt(0).OilProduction)
        End Using
    End Sub

    ' Sub pump equipment is edited and deleted as well as added.
    <Fact>
    Public Sub EquipmentSubPumpUpdateWritesChangedAndDeletedRows()
        Using route As New RouteDatabase()
            prvAddLease(route, "1001", "Smith #1")
            ' One adapter does the inserts, the changes, the delete and the read-back.
            Dim ta As EquipmentSubPumpTableAdapter = prvAdapter(Of EquipmentSubPumpTableAdapter)(route)
            Dim dt As New DSWinPumperPal.EquipmentSubPumpDataTable
            For Each dtm As Date In {#7/1/2009#, #8/1/2009#}
                Dim dr As DSWinPumperPal.EquipmentSubPumpRow = dt.NewEquipmentSubPumpRow
                dr.PropertyNumber = "1001"
                dr._Date = dtm
                dt.AddEquipmentSubPumpRow(dr)
            Next
            ta.Update(dt)

            ' Row 0 is changed and row 1 is marked deleted, so the second Update sends an update
            ' and a delete together.
            dt(0).SubPumpHP = 40
            dt(1).Delete()
            ta.Update(dt)

            Dim dtRead As New DSWinPumperPal.EquipmentSubPumpDataTable
            ta.Fill(dtRead)
            Assert.Equal(1, dtRead.Count)
            ' SubPumpHP is a Single, so it is compared with 40.0F. The one remaining row is the
            ' 7/1 entry.
            Assert.Equal(40.0F, dtRead(0).SubPumpHP)
        End Using
    End Sub

    ' The dependent reason list starts with <None>, whose code is empty, and still finds its codes.
    <Fact>
    Public Sub Reason2LookupHoldsTheNoneRowAndFindsItsCodes()
        Using route As New RouteDatabase()
            Dim dtLookup2 As New DSWinPumperPal.Lookup2DataTable
            ' Two codes are of type MECH and one is of type WEATHER. Each description repeats its
            ' code.
            For Each a As String() In {New String() {"PUMP", "MECH"}, New String() {"RODS", "MECH"}, New String() {"ROADS", "WEATHER"}}
                Dim dr As DSWinPumperPal.Lookup2Row = dtLookup2.NewLookup2Row
                dr.LookupCode = a(0)
                dr.LookupType = a(1)
                dr.Description = a(0)
                dtLookup2.AddLookup2Row(dr)
            Next
            prvAdapter(Of Lookup2TableAdapter)(route).Update(dtLookup2)

            ' As the main window's DataSet (EnforceConstraints False), which takes the <None> row's empty code.
            Dim ds As New DSWinPumperPal With {.EnforceConstraints = False}
            ' The filter is MECH, so the list is the <None> row plus PUMP and RODS, three rows in
            ' all.
            prvAdapter(Of Reason2LookupTableAdapter)(route).Fill(ds.Reason2Lookup, "MECH")

            Assert.Equal(3, ds.Reason2Lookup.Count)
            ' Exactly one row is the <None> row, with a null LookupCode.
            Assert.Equal(1, ds.Reason2Lookup.Where(Function(r) r.IsNull("LookupCode") AndAlso r.DisplayMember = "<None>").Count())
            ' FindByLookupCode searches by the table's key. ROADS is of type WEATHER, so it was
            ' never filled.
            Assert.NotNull(ds.Reason2Lookup.FindByLookupCode("RODS"))
            Assert.Null(ds.Reason2Lookup.FindByLookupCode("ROADS"))
        End Using
    End Sub

    ' A lookup list reads its own type from the Lookup table, after <None> where it has one.
    <Fact>
    Public Sub LookupAdaptersReadTheirTypeFromTheLookupTable()
        Using route As New RouteDatabase()
            Dim dtLookup As New DSWinPumperPal.LookupDataTable
            ' Each entry is code, type, description and order. There are two ProducingMethod
            ' entries, one TapType entry, and two TankNumber entries added 2 before 1.
            For Each a As String() In {New String() {"PUMPING", "ProducingMethod", "PUMPING", "2"}, New String() {"FLOWING", "ProducingMethod", "FLOWING", "1"},
                                       New String() {"FLANGE", "TapType", "FLANGE TAPS", "1"}, New String() {"2", "TankNumber", "TANK 2", "2"},
                                       New String() {"1", "TankNumber", "TANK 1", "1"}}
                Dim dr As DSWinPumperPal.LookupRow = dtLookup.NewLookupRow
                dr.LookupCode = a(0)
                dr.LookupType = a(1)
                dr.Description = a(2)
                dr.LookupOrder = CInt(a(3))
                dtLookup.AddLookupRow(dr)
            Next
            prvAdapter(Of LookupTableAdapter)(route).Update(dtLookup)

            Dim ds As New DSWinPumperPal
            prvAdapter(Of ProducingMethodLookupTableAdapter)(route).Fill(ds.ProducingMethodLookup)
            prvAdapter(Of TankNumberLookupTableAdapter)(route).Fill(ds.TankNumberLookup)

            ' The ProducingMethod list starts with <None>, then FLOWING (order 1) before PUMPING
            ' (order 2). The TapType row is left out.
            Assert.Equal({"<None>", "FLOWING", "PUMPING"}, ds.ProducingMethodLookup.Select(Function(r) r.DisplayMember).ToArray())
            Assert.True(ds.ProducingMethodLookup(0).IsLookupCodeNull)
            ' TankNumber has no <None> row. Its LookupCode comes back as a Short, and LookupCode1
            ' holds the text code. The rows come back 1, 2, though they were added 2 first.
            Assert.Equal(New Short() {1, 2}, ds.TankNumberLookup.Select(Function(r) r.LookupCode).ToArray())
            Assert.Equal({"1", "2"}, ds.TankNumberLookup.Select(Function(r) r.LookupCode1).ToArray())
        End Using
    End Sub

    ' The lease list marks checked leases with an X (the DataSet's expression column).
    <Fact>
    Public Sub LeaseOfTheDataSetShowsCheckedLeasesMarked()
        Using route As New RouteDatabase()
            prvAddLease(route, "1001", "Smith #1")
            Dim ds As New DSWinPumperPal
            prvAdapter(Of LeaseTableAdapter)(route).Fill(ds.Lease)

            ' Checked2 is an expression column worked out inside the DataSet: "X" while Checked is
            ' True, and "" as soon as it is set False, with no trip to the database.
            Assert.Equal("X", ds.Lease(0).Checked2)
            ds.Lease(0).Checked = False
            Assert.Equal("", ds.Lease(0).Checked2)
        End Using
    End Sub

    ' The Company tab's contact: its name, address and phones go in and, changed, back out through the
    ' Contact adapter.
    <Fact>
    Public Sub ContactsNameAddressAndPhonesWrittenThroughItsAdapterReadBack()
        Using route As New RouteDatabase()
            Dim dt As New DSWinPumperPal.ContactDataTable
            Dim dr As DSWinPumperPal.ContactRow = dt.NewContactRow
            ' PumperNo and IsActive are set along with the name, address and phones that are
            ' checked below.
            dr.PumperNo = 1
            dr.IsActive = True
            dr.CompanyName = "Acme Oil"
            dr.ContactName = "Jim Smith"
            dr.Address = "12 Main St"
            dr.City = "Midland"
            dr.State = "TX"
            dr.ZipCode = "79701"
            dr.WorkPhone = "432-555-0100"
            dr.HomePhone = "432-555-0101"
            dr.MobileNumber = "432-555-0102"
            dt.AddContactRow(dr)
            prvAdapter(Of ContactTableAdapter)(route).Update(dt)

            Dim dtRead As New DSWinPumperPal.ContactDataTable
            prvAdapter(Of ContactTableAdapter)(route).Fill(dtRead)
            Assert.Equal(1, dtRead.Count)
            Assert.Equal("Jim Smith", dtRead(0).ContactName)
            Assert.Equal("12 Main St", dtRead(0).Address)
            Assert.Equal("Midland", dtRead(0).City)
            Assert.Equal("TX", dtRead(0).State)
            Assert.Equal("79701", dtRead(0).ZipCode)
            Assert.Equal("432-555-0100", dtRead(0).WorkPhone)
            Assert.Equal("432-555-0101", dtRead(0).HomePhone)
            Assert.Equal("432-555-0102", dtRead(0).MobileNumber)
            ' FaxNumber was never set and reads back null, so the next step changes it from null
            ' to a value.
            Assert.True(dtRead(0).IsFaxNumberNull)

            dtRead(0).FaxNumber = "432-555-0103"
            dtRead(0).City = "Odessa"
            ' The second Update, run on the read-back table, sends only the changed row as an
            ' update. ContactName, which was not touched, is checked to stay as it was.
            prvAdapter(Of ContactTableAdapter)(route).Update(dtRead)
            Dim dtAgain As New DSWinPumperPal.ContactDataTable
            prvAdapter(Of ContactTableAdapter)(route).Fill(dtAgain)
            Assert.Equal("432-555-0103", dtAgain(0).FaxNumber)
            Assert.Equal("Odessa", dtAgain(0).City)
            Assert.Equal("Jim Smith", dtAgain(0).ContactName)
        End Using
    End Sub

    ' Every adapter's queries run on a new route database: each Fill method, with empty arguments, into
    ' the tables of a DataSet set up as the main window's.
    <Fact>
    Public Sub EveryAdaptersFillMethodsRunOnANewRoute()
        Using route As New RouteDatabase()
            ' EnforceConstraints is off, as in the main window. This lets fills that bring null
            ' keys, such as <None> rows, load without throwing.
            Dim ds As New DSWinPumperPal With {.EnforceConstraints = False}
            Dim lstFailed As New List(Of String)
            Dim iMethods As Integer = 0
            ' Takes every type in the adapters' namespace whose name ends in TableAdapter, and
            ' points each one at the route.
            For Each t As Type In GetType(DSWinPumperPal).Assembly.GetTypes().Where(Function(x) x.Namespace = "WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters" AndAlso x.Name.EndsWith("TableAdapter"))
                Dim ta As Object = Activator.CreateInstance(t)
                CType(t.GetProperty("Connection").GetValue(ta), System.Data.SqlServerCe.SqlCeConnection).ConnectionString = route.ConnectionString
                ' Only Fill methods the adapter declares itself are run; inherited ones are not.
                For Each mi As MethodInfo In t.GetMethods().Where(Function(x) x.Name.StartsWith("Fill") AndAlso x.DeclaringType Is t)
                    Dim args As New List(Of Object)
                    For Each p As ParameterInfo In mi.GetParameters()
                        ' A DataTable parameter gets the DataSet's table of the same name, without
                        ' the DataTable suffix. A String gets "", and any other type gets its
                        ' default instance.
                        If GetType(DataTable).IsAssignableFrom(p.ParameterType) Then
                            args.Add(ds.Tables(p.ParameterType.Name.Replace("DataTable", "")))
                        ElseIf p.ParameterType Is GetType(String) Then
                            args.Add("")
                        Else
                            args.Add(Activator.CreateInstance(p.ParameterType))
                        End If
                    Next
                    iMethods += 1
                    Try
                        mi.Invoke(ta, args.ToArray())
                    Catch ex As TargetInvocationException
                        ' Failures are collected rather than stopping the loop, so a single
                        ' assertion lists every query that failed.
                        lstFailed.Add(t.Name & "." & mi.Name & ": " & ex.InnerException.Message)
                    End Try
                Next
            Next

            ' The count shows the reflection really found the adapters, since more than 80 Fill
            ' methods must have run.
            Assert.True(iMethods > 80, iMethods.ToString())
            Assert.Empty(lstFailed)
        End Using
    End Sub

    ' A count comes back as SQL Server Compact's int, which the program unboxes as Integer? (run tickets'
    ' existing-ticket check, WinPumperPal.12.vb).
    <Fact>
    Public Sub CheckExistingRunTicketCountsAsAnInt()
        Using route As New RouteDatabase()
            ' On an empty route, the count of matching run tickets comes back as 0 inside an
            ' Integer?.
            Dim nCount As Integer? = prvAdapter(Of DailyRunTicketTableAdapter)(route).CheckExistingRunTicket("1001", #8/5/2009#, 1, "T100")
            Assert.Equal(0, nCount.Value)
        End Using
    End Sub

End Class
