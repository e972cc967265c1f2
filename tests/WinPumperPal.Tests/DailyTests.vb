Imports System.Data.SqlServerCe
Imports System.Reflection
Imports System.Windows.Forms
Imports MivaRel.SqlCEDatabaseCreatorPkg.MivaRel.SqlCEDatabaseCreator
Imports WinPumperPal_DataAccessPkg

' The Daily tab's jobs through the main window's own code, on a route database made from the
' program's schema script (Templates\WinPumperPal.sql) with one lease, 1001.
Public Class DailyTests
    Implements IDisposable

    Private Const LEASE As String = "1001"
    ''' <summary>
    ''' The equipment records are dated four days before the working day, so they are the ones that
    ''' apply on m_dtmDay.
    ''' </summary>
    Private ReadOnly m_dtmEquip As Date = #8/1/2009#
    Private ReadOnly m_dtmDay As Date = #8/5/2009#
    ''' <summary>
    ''' Each test builds its own database file under a fresh GUID name, so rows one test inserts
    ''' never reach another.
    ''' </summary>
    Private ReadOnly m_sFileSpec As String = Path.Combine(Path.GetTempPath(), "Daily_" & Guid.NewGuid().ToString("N") & ".sdf")
    Private ReadOnly m_sConn As String = "Data Source=" & m_sFileSpec
    Private ReadOnly m_frm As Global.WinPumperPal.WinPumperPal

    Public Sub New()
        Dim creator As New SqlCEDatabaseCreator()
        ' The schema script is split into separate commands at each line reading GO.
        creator.CommandSeparator = "GO" & vbCrLf
        ' Create reports failure by returning False; the log it gathered becomes the exception
        ' text, so a broken script stops every test here.
        If Not creator.Create(m_sFileSpec, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Templates", "WinPumperPal.sql")) Then
            Throw New Exception(creator.ErrorsLog)
        End If
        ' Every helper and assertion works on this single lease, so all the inserted rows share
        ' PropertyNumber 1001.
        prvExecute("INSERT INTO Lease (PropertyNumber, LeaseName) VALUES (@p0, @p1)", LEASE, "Test Lease")

        ' These module globals are set before the window is created, so the window works on the
        ' test database.
        prvSetGlobal("bDB", True)
        prvSetGlobal("sConnString", m_sConn)
        ' The window skips a calculation that follows the last one within a tenth of a second.
        prvSetGlobal("dtmLastCalcTime", Date.MinValue)
        m_frm = New Global.WinPumperPal.WinPumperPal
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_frm.Dispose()
        ' An IOException from a file still held open is ignored, so cleanup never fails a test.
        Try
            File.Delete(m_sFileSpec)
        Catch ex As IOException
        End Try
    End Sub

    <Fact>
    Public Sub TanksTab_TwoTanksGauged_GiveTheDaysOilStockAndProduction()
        prvEquipment("EquipDatTanks")
        prvTank(1, "VERTICAL", "BBL/INCH", 20, 0, 2)
        prvTank(2, "VERTICAL", "BBL/INCH", 20, 0, 2)
        ' The previous day's stocks are the base for production: 343 − 100 = 243 bbl oil and 30 −
        ' 10 = 20 bbl water.
        prvExecute("INSERT INTO Daily (PropertyNumber, [Date], OilStock, WaterStock, ProcessingStatus) VALUES (@p0, @p1, @p2, @p3, @p4)", _
                   LEASE, m_dtmDay.AddDays(-1), 100.0, 10.0, "O")

        prvOpenDay()
        ' Tank 1: 10 ft top, 1 ft water. Tank 2: 5 ft 6 1/2 in top ("6.2" is 6 inches and 2
        ' quarters), 3 in water. At 2 bbl per inch that is 216 + 127 bbl oil and 24 + 6 bbl water.
        prvType("m_txtDailyTankFtTop1", "10") : prvType("m_txtDailyTankInchTop1", "0")
        prvType("m_txtDailyTankFtBottom1", "1") : prvType("m_txtDailyTankInchBottom1", "0")
        prvType("m_txtDailyTankFtTop2", "5") : prvType("m_txtDailyTankInchTop2", "6.2")
        prvType("m_txtDailyTankFtBottom2", "0") : prvType("m_txtDailyTankInchBottom2", "3")
        Dim sMsg As String = ""
        m_frm.prvCalcAndValidate(sMsg)

        Dim dr As DSWinPumperPal.DailyRow = prvDaily()
        ' The gauge text is top feet-inches, a slash, then bottom feet-inches.
        Assert.Equal("10-0/1-0", dr.TankGauge1)
        Assert.Equal(343.0, dr.OilStock, 3)
        Assert.Equal(30.0, dr.WaterStock, 3)
        Assert.Equal(243.0, dr.OilProduction, 3)
        Assert.Equal(20.0, dr.WaterProduction, 3)
        ' Tank 1's label shows oil over water: (120 − 12) in × 2 = 216.0 bbl and 12 in × 2 = 24.0
        ' bbl.
        Assert.Equal("216.0 / 24.0", CType(prvMember("lblTankStock1"), Control).Text)
    End Sub

    ' A bottom gauge left half typed (feet, no inches) is left out, and the top gauge is kept.
    <Fact>
    Public Sub TanksTab_BottomInchesBlank_KeepsTheTopGauge()
        prvEquipment("EquipDatTanks")
        prvTank(1, "VERTICAL", "BBL/INCH", 20, 0, 2)
        prvOpenDay()
        prvType("m_txtDailyTankFtTop1", "10") : prvType("m_txtDailyTankInchTop1", "6")
        prvType("m_txtDailyTankFtBottom1", "1")
        m_frm.prvCalcAndValidate("")

        ' With the bottom gauge dropped, no slash part follows the top reading.
        Assert.Equal("10-6", prvDaily().TankGauge1)
    End Sub

    <Fact>
    Public Sub HorizontalTank_HalfFull_HoldsHalfItsCylinder()
        prvEquipment("EquipDatTanks")
        ' 8 ft across and 20 ft long: 1005.3 cubic feet in all, 89.5 bbl at half its height.
        prvTank(1, "HORIZONTAL", "WIDTH", 8, 20, 0)
        ' A previous day with zero stocks gives the production step a base.
        prvExecute("INSERT INTO Daily (PropertyNumber, [Date], OilStock, WaterStock) VALUES (@p0, @p1, @p2, @p3)", _
                   LEASE, m_dtmDay.AddDays(-1), 0.0, 0.0)
        ' The gauge 4-0/0-0 puts the oil top at 4 ft, half of the tank's 8 ft width.
        prvExecute("INSERT INTO Daily (PropertyNumber, [Date], TankGauge1) VALUES (@p0, @p1, @p2)", LEASE, m_dtmDay, "4-0/0-0")

        ' No day is opened in the window here; the calculation is given the lease and the day, and
        ' the gauge comes from the row inserted above.
        m_frm.prvCalcAndValidate("", True, LEASE, m_dtmDay)

        ' Half of 1005.3 cubic feet is 502.65, and 502.65 ÷ 5.6146 cubic feet per barrel = 89.53
        ' bbl.
        Assert.Equal(89.53, prvDaily().OilStock, 2)
    End Sub

    <Fact>
    Public Sub GasMeterDay_McfFromLinePressureAndDifferential()
        prvEquipment("EquipDatGasMeter")
        ' PatmAdd 14.4 brings the 85.6 line pressure to an even 100, so the root is Sqrt(2500) =
        ' 50.
        prvExecute("INSERT INTO EquipmentGasMeter (PropertyNumber, [Date], GasMeterType, GasCoefficient, PatmAdd) VALUES (@p0, @p1, @p2, @p3, @p4)", _
                   LEASE, m_dtmEquip, "LINEAR", 2.0, 14.4)
        prvExecute("INSERT INTO Daily (PropertyNumber, [Date], CalcGas, LinePressure, GasDifferential, HoursProduced) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", _
                   LEASE, m_dtmDay, True, 85.6, 25.0, 24.0)

        m_frm.prvCalcAndValidate("", True, LEASE, m_dtmDay)

        ' 2 * Sqrt((85.6 + 14.4) * 25) = 100 Mcf.
        Dim dr As DSWinPumperPal.DailyRow = prvDaily()
        Assert.Equal(100.0, dr.GasMeter1Rate, 3)
        ' With 24 hours produced, the day's production is expected to equal the full daily rate.
        Assert.Equal(100.0, dr.GasProduction, 3)
    End Sub

    <Fact>
    Public Sub RunTicket_SavedReadBackAndDeleted()
        prvEquipment("EquipDatTanks", "EquipDatRunTickets")
        prvTank(1, "VERTICAL", "BBL/INCH", 20, 0, 2)
        prvOpenDay()
        ' The run ticket page's selection handler runs first, as it would when the pumper opens
        ' that page, and only then is a ticket added.
        prvInvoke("prvDailyRunTicketSelected")
        prvInvoke("prvAddDailyRunTicket")
        Dim drv As DataRowView = CType(CType(prvMember("m_bsDailyRunTicket"), BindingSource).Current, DataRowView)
        drv("TicketType") = "WD"
        drv("DispositionCode") = "DRAWOFF"
        drv("TankNumber") = 1
        drv("TicketNumber") = "T100"
        drv("Bbls") = 24.0
        ' The gauges are typed into the page's text boxes rather than set on the row; the save
        ' turns them into the stored "3-0.0" form.
        prvType("m_txtRunTicketOpenGaugeFeet", "3") : prvType("m_txtRunTicketOpenGaugeInch", "0")
        prvType("m_txtRunTicketCloseGaugeFeet", "2") : prvType("m_txtRunTicketCloseGaugeInch", "0")
        prvInvoke("prvSaveDailyRunTicket")

        Dim dt As DSWinPumperPal.DailyRunTicketDataTable = m_frm.prvGetDailyRunTicketByLease(LEASE, m_dtmDay)
        Assert.Equal(1, dt.Count)
        Assert.Equal("T100", dt(0).TicketNumber)
        Assert.Equal("3-0.0", dt(0).OpenGauge)
        ' The drawoff counts in the day's figures.
        m_frm.prvCalcAndValidate("", True, LEASE, m_dtmDay)
        ' The WD ticket's 24 Bbls is the expected water drawoff for the day.
        Assert.Equal(24.0, prvDaily().WaterDrawoff, 3)

        prvInvoke("prvDeleteDailyRunTicket")
        ' The delete works on the ticket the binding source still holds as current.
        Assert.Equal(0, m_frm.prvGetDailyRunTicketByLease(LEASE, m_dtmDay).Count)
    End Sub

    <Fact>
    Public Sub StatusTab_StatusAddedAndSaved_IsTheDaysStatus()
        prvEquipment("EquipDatStatus", "EquipDatWellTest")
        ' The well test is dated on the equipment day, before the working day, so it is the most
        ' recent test on 8/5.
        prvExecute("INSERT INTO DailyWellTest (PropertyNumber, [Date], Bopd) VALUES (@p0, @p1, @p2)", LEASE, m_dtmEquip, 48.0)
        prvOpenDay()
        ' The pumper works in the status fields, not in the status grid, as the window shows it.
        m_frm.ActiveControl = CType(prvMember("txtStatusDownTime"), Control)
        prvInvoke("prvDailyStatusSelected")

        prvInvoke("prvAddDailyStatus")
        Dim drv As DataRowView = CType(CType(prvMember("m_bsDailyStatus"), BindingSource).Current, DataRowView)
        drv("Status") = "PR"
        drv("ProducingMethod") = "FLOWING"
        drv("TbgPressure") = 100
        drv("CsgPressure") = 200
        drv("Choke") = 16
        drv("Downtime") = 6
        drv("Reason1") = "MECH"
        ' A producing status with 6 hours down passes validation; compare the shut-in case below.
        Assert.True(m_frm.prvValidateDailyStatus())
        prvInvoke("prvSaveDailyStatus")

        ' The most recent status on or before the day is expected to be the one just saved, dated
        ' the day itself.
        Dim drStatus As DSWinPumperPal.DailyStatusRow = m_frm.prvGetMostRecentStatus(LEASE, m_dtmDay)
        Assert.Equal(m_dtmDay, CDate(drStatus("Date")))
        Assert.Equal("PR", drStatus("Status"))
        ' The day takes the status: 18 hours of the 48 bopd test.
        m_frm.prvCalcAndValidate("", True, LEASE, m_dtmDay)
        Dim dr As DSWinPumperPal.DailyRow = prvDaily()
        Assert.Equal("PR", dr.Status)
        ' 24 − 6 hours down = 18 hours, and 48 bopd × 18 / 24 = 36 bbl.
        Assert.Equal(36.0, dr.OilProduction, 3)
        Assert.Equal("O", dr.ProcessingStatus)
    End Sub

    <Fact>
    Public Sub StatusShutIn_WithoutAFullDayDown_IsRefused()
        prvEquipment("EquipDatStatus")
        prvOpenDay()
        prvInvoke("prvAddDailyStatus")
        Dim drv As DataRowView = CType(CType(prvMember("m_bsDailyStatus"), BindingSource).Current, DataRowView)
        drv("Status") = "SI"
        drv("ProducingMethod") = "FLOWING"
        drv("TbgPressure") = 100
        drv("CsgPressure") = 200
        drv("Choke") = 16
        ' 12 hours down is short of a whole day, which a shut-in status needs.
        drv("Downtime") = 12
        drv("Reason1") = "MECH"

        Assert.False(m_frm.prvValidateDailyStatus())
    End Sub

    ' A plunger lifted with gas is a well, not a facility: its pressures are required too.
    <Theory>
    <InlineData("FLOWING")>
    <InlineData("PLUNGERGLA")>
    Public Sub WellheadDay_WithoutTubingPressure_IsMarkedE(ByVal sProducingMethod As String)
        prvEquipment("EquipDatWellhead")
        ' The row has no TubingPressure; that missing value is what makes it fail.
        prvExecute("INSERT INTO Daily (PropertyNumber, [Date], Status, ProducingMethod, CasingPressure, ChokeSize, HoursProduced, " & _
                   "Reason1, ShutInPressure, ShutInHours, Comments) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10)", _
                   LEASE, m_dtmDay, "SI", sProducingMethod, 150.0, 0.0, 0.0, "MECH", 150.0, 24.0, "OLD|pump noisy")

        Dim sMsg As String = ""
        ' A False return means the day failed validation.
        Assert.False(m_frm.prvCalcAndValidate(sMsg, True, LEASE, m_dtmDay))

        Dim dr As DSWinPumperPal.DailyRow = prvDaily()
        Assert.Equal("E", dr.ProcessingStatus)
        ' The message is trimmed so padding around it does not matter.
        Assert.Equal("Wellhead - Tubing pressure is required", dr.ProcessingMessage.Trim)
        ' The reasons replace what the program added before; the pumper's words stay.
        Assert.Equal("MECH|pump noisy", dr.Comments)
    End Sub

    ' On the demo route with lease 42-001's water meter ticked, a reading typed on the Water Meter page
    ' and F2 (ShortcutKeys.txt's Save key) pressed within a tenth of a second of the last calculation,
    ' so that F2's own calculation (which saves the row too) is skipped: the meter row is in the route.
    <Fact>
    Public Sub WaterMeterPage_SaveKey_SavesTheReading()
        Using p As New RouteRun()
            Dim sRoute As String = p.UserFolder & "Data\DEMO_0001.sdf"
            ' The demo route is copied into the user folder's Data directory, so the template is
            ' never changed.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Templates", "DEMO_0001.sdf"), sRoute)
            p.Sql(sRoute, "UPDATE EquipmentDataCollected SET EquipDatWaterMeter = @p1", True)
            p.Start(sRoute, m_dtmDay)
            p.SelectTab("m_tbDaily", 5)
            p.Do(Sub(w)
                     RouteRun.SetText(w, "txtDailyWaterMeterReading", "1234")
                     RouteRun.SetGlobal("dtmLastCalcTime", Date.Now)
                     ' OnKeyDown is protected on Control, so it is invoked by reflection to press
                     ' F2 as the keyboard would.
                     GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(w, New Object() {New KeyEventArgs(Keys.F2)})
                 End Sub)

            ' The reading is read back from the file by the WTRMTR disposition code and the day.
            Assert.Equal(1234.0, CDbl(p.Scalar(sRoute, "SELECT MtrReading FROM DailyTicket WHERE DispositionCode = 'WTRMTR' AND [Date] = @p1", m_dtmDay)))
        End Using
    End Sub

#Region "Helpers"

    ' The equipment record of 8/1/2009 with the given Daily pages on.
    Private Sub prvEquipment(ByVal ParamArray aCollected() As String)
        ' A single equipment row on m_dtmEquip is created, and each named page flag is then
        ' switched on.
        prvExecute("INSERT INTO EquipmentDataCollected (PropertyNumber, [Date]) VALUES (@p0, @p1)", LEASE, m_dtmEquip)
        For Each sColumn As String In aCollected
            ' The UPDATE has no WHERE clause and sets the column on every row, which here is only
            ' the row just inserted. The column name comes from the test's own arguments.
            prvExecute("UPDATE EquipmentDataCollected SET [" & sColumn & "] = @p0", True)
        Next
    End Sub

    Private Sub prvTank(ByVal iTankNo As Integer, ByVal sType As String, ByVal sCalcMethod As String, _
                        ByVal dHeight As Double, ByVal dWidth As Double, ByVal dBblPerInch As Double)
        ' Every tank made here is an oil tank; Height, Width and BblPerInch are used according to
        ' the calculation method passed in.
        prvExecute("INSERT INTO EquipmentTank (PropertyNumber, [Date], TankNo, Type, CalcMethod, Height, Width, BblPerInch, [Use]) " & _
                   "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)", _
                   LEASE, m_dtmEquip, iTankNo, sType, sCalcMethod, dHeight, dWidth, dBblPerInch, "OIL")
    End Sub

    ' The window on the lease's day, as the date pickers and the lease selector leave it.
    Private Sub prvOpenDay()
        ' The lease is written straight into the private field instead of going through the lease
        ' selector.
        prvSetMember("m_sPropertyNumber", LEASE)
        CType(prvMember("m_dtpBeginDate"), DateTimePicker).Value = m_dtmDay
        ' Begin and end dates are the same, so the summary holds just the one day.
        CType(prvMember("m_dtpEndDate"), DateTimePicker).Value = m_dtmDay
        ' Type.EmptyTypes picks the overload that takes no parameters.
        m_frm.GetType().GetMethod("prvLoadDailySummary", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, Type.EmptyTypes, Nothing).Invoke(m_frm, Nothing)
    End Sub

    Private Function prvDaily() As DSWinPumperPal.DailyRow
        Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter
        ' A new adapter is pointed at the test file, so the value read is what was saved, not what
        ' the window holds in memory.
        ta.Connection.ConnectionString = m_sConn
        ' Indexing row 0 throws when the day has no row, which fails the test.
        Return ta.GetDataByID(LEASE, m_dtmDay)(0)
    End Function

    Private Sub prvType(ByVal sControl As String, ByVal sText As String)
        CType(prvMember(sControl), Control).Text = sText
    End Sub

    Private Function prvMember(ByVal sName As String) As Object
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        ' WithEvents fields surface as properties, so a property is looked up first, then a field
        ' of the same name.
        Dim p As PropertyInfo = m_frm.GetType().GetProperty(sName, flags)
        If p IsNot Nothing Then Return p.GetValue(m_frm, Nothing)
        ' A name that is neither a property nor a field gives Nothing from GetField, and the call
        ' then throws.
        Return m_frm.GetType().GetField(sName, flags).GetValue(m_frm)
    End Function

    Private Sub prvSetMember(ByVal sName As String, ByVal oValue As Object)
        ' Only non-public instance fields can be set this way.
        m_frm.GetType().GetField(sName, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(m_frm, oValue)
    End Sub

    Private Sub prvInvoke(ByVal sMethod As String)
        ' Like prvOpenDay, this reaches only parameterless methods, public or not.
        m_frm.GetType().GetMethod(sMethod, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, Type.EmptyTypes, Nothing).Invoke(m_frm, Nothing)
    End Sub

    Private Shared Sub prvSetGlobal(ByVal sName As String, ByVal oValue As Object)
        ' modMain is a module, so its globals are static fields, read and set with a Nothing
        ' target.
        GetType(Global.WinPumperPal.WinPumperPal).Assembly.GetType("WinPumperPal.modMain") _
            .GetField(sName, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(Nothing, oValue)
    End Sub

    Private Sub prvExecute(ByVal sSql As String, ByVal ParamArray aValues() As Object)
        ' Each statement opens and closes its own connection, so its row is in the file before the
        ' window or prvDaily reads it.
        Using conn As New SqlCeConnection(m_sConn)
            conn.Open()
            Dim cmd As New SqlCeCommand()
            cmd.Connection = conn
            cmd.CommandText = sSql
            For i As Integer = 0 To aValues.Length - 1
                cmd.Parameters.Add(New SqlCeParameter("@p" & i, aValues(i)))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

#End Region

End Class
