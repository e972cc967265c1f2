Imports System.Reflection
Imports System.Windows.Forms
Imports WinPumperPal

' Rows the program adds and values its code sets on bound editors, from the program's start on the
' demo route (lease 42-001 with tanks 1 and 2 of 1.67 bbl/in, day 8/5/2009), read back from the
' route file; and rows SqlDBCE3.UpdateDataTable writes by key to the demo route, with no start.
Public Class RowsAndValuesTests

    Private Shared ReadOnly Today As Date = #8/5/2009#

    <Fact>
    Public Sub Lease_AddedTwice_BothBesideTheCurrentLease()
        Using p As New RouteRun()
            Dim sRoute As String = prvStartDemo(p)
            Dim sDays As String = "SELECT COUNT(*) FROM Daily WHERE PropertyNumber = @p1"
            Dim iDays As Integer = CInt(p.Scalar(sRoute, sDays, "42-001"))
            p.SelectTab("m_tbMain", 1)
            For Each aLease() As String In {New String() {"42-004", "Taylor Estate #4"}, New String() {"42-005", "Green #5"}}
                Dim a() As String = aLease
                p.Answer(Of dfrmAddLease)(Sub(d)
                                              RouteRun.SetText(d, "txtPropertyNumber", a(0))
                                              RouteRun.SetText(d, "txtLeaseName", a(1))
                                              RouteRun.PerformClick(d, "btnOK")
                                          End Sub)
                p.Click("m_btnAddLease")
            Next

            Assert.Equal({"42-001 Smith Ranch #1", "42-002 Jones Unit #2", "42-003 Brown #3", "42-004 Taylor Estate #4", "42-005 Green #5"},
                         prvRows(p, sRoute, "SELECT PropertyNumber, LeaseName FROM Lease ORDER BY PropertyNumber"))
            Assert.Equal(iDays, CInt(p.Scalar(sRoute, sDays, "42-001")))
            Assert.Empty(p.Messages)
            p.Do(Sub(w) Assert.Equal(5, CType(RouteRun.Member(w, "grdLease"), Control).Controls.OfType(Of DataGridView)().Single().Rows.Count))
        End Using
    End Sub

    <Fact>
    Public Sub Contacts_SecondAdded_BothSaved()
        Using p As New RouteRun()
            Dim sRoute As String = prvStartDemo(p)
            p.SelectTab("m_tbMain", 6)
            For Each sName As String In {"Ann Lee", "Bob Ray"}
                Dim s As String = sName
                p.Click("Button18")
                p.Do(Sub(w) CType(RouteRun.Member(w, "m_bsContact"), BindingSource).Current("ContactName") = s)
                p.Click("Button19")
            Next

            Assert.Equal({"1 Ann Lee", "2 Bob Ray"}, prvRows(p, sRoute, "SELECT PumperNo, ContactName FROM Contact ORDER BY PumperNo"))
        End Using
    End Sub

    ' With OilRunCalcBbls the barrels calculated from the gauges are saved, the second ticket's too.
    <Fact>
    Public Sub RunTickets_TwoOnADay_CalculatedBarrelsSaved()
        Using p As New RouteRun()
            RouteRun.SetGlobal("bOilRunCalcBbls", True)
            Dim sRoute As String = prvStartDemo(p)
            p.SelectTab("m_tbDaily", 3)
            For Each aTicket() As String In {New String() {"T101", "9", "6", "60.1"}, New String() {"T102", "6", "4", "40.1"}}
                Dim a() As String = aTicket
                p.Click("btnAddRunTicket")
                p.Do(Sub(w)
                         RouteRun.Member(w, "cboRunTicketTankNumber").EditValue = 1
                         RouteRun.Member(w, "txtTicketNoRunTicket").EditValue = a(0)
                         prvGauges(w, "m_txtRunTicket", a(1), a(2))
                         prvCall(w, "OilRunCalcBbls", Nothing, EventArgs.Empty)
                         Assert.Equal(a(3), RouteRun.Member(w, "txtBblsOil").Text)
                     End Sub)
                p.Click("btnSaveRunTicket")
            Next

            Assert.Equal({"T101 60.1", "T102 40.1"}, prvRows(p, sRoute, "SELECT TicketNumber, Bbls FROM DailyTicket WHERE DispositionCode = 'OILRUN' ORDER BY TicketNumber"))
        End Using
    End Sub

    ' The barrels filled in from the gauges of tank 2 are saved, the second haul's too.
    <Fact>
    Public Sub WaterHauls_TwoOnADay_BarrelsFromGaugesSaved()
        Using p As New RouteRun()
            Dim sRoute As String = prvStartDemo(p, "UPDATE EquipmentDataCollected SET EquipDatWaterHauls = @p1", True)
            p.SelectTab("m_tbDaily", 4)
            For Each aHaul() As String In {New String() {"W1", "8", "3", "100.2"}, New String() {"W2", "3", "1", "40.1"}}
                Dim a() As String = aHaul
                p.Click("btnAddWaterHaul")
                p.Do(Sub(w)
                         RouteRun.Member(w, "cboWaterHaulTankNumber").EditValue = 2
                         RouteRun.Member(w, "txtTicketNoWaterHaul").EditValue = a(0)
                         prvGauges(w, "m_txtWaterHauls", a(1), a(2))
                         prvCall(w, "WaterHaulsCalcBbls", Nothing, EventArgs.Empty)
                         Assert.Equal(a(3), RouteRun.Member(w, "txtBblsWater").Text)
                     End Sub)
                p.Click("btnSaveWaterHaul")
            Next

            Assert.Equal({"W1 100.2", "W2 40.1"}, prvRows(p, sRoute, "SELECT TicketNumber, Bbls FROM DailyTicket WHERE DispositionCode = 'WTRHAUL' ORDER BY TicketNumber"))
        End Using
    End Sub

    ' SQ ROOT chart, flange taps, 1.25 in plate in a 3.068 in tube, ranges 1000 and 100, gravity 0.65.
    ' Calculated first with the plate size left blank, the results say that the coefficient can't be
    ' calculated, and the coefficient is emptied.
    <Fact>
    Public Sub GasMeter_BlankPlateRefused_ThenCalculatedCoefficientSaved()
        Using p As New RouteRun()
            Dim sRoute As String = prvStartDemo(p)
            p.SelectTab("m_tbMain", 2)
            p.SelectTab("m_tbEquipment", 1)
            p.Do(Sub(w)
                     CType(RouteRun.Member(w, "cboEquipGasMeterType"), ComboBox).SelectedValue = "SQ ROOT"
                     RouteRun.Member(w, "chkEquipGasMeterCalcCoef").Checked = True
                     RouteRun.SetText(w, "cboEquipGasMeterCalcType", "SIMPLE")
                     CType(RouteRun.Member(w, "cboEquipGasMeterTapType"), ComboBox).SelectedValue = "FLANGE"
                     RouteRun.SetText(w, "txtEquipGasMeterTubeDia", "3.068")
                     RouteRun.SetText(w, "txtEquipGasMeterPlateSize", "")
                     RouteRun.SetText(w, "txtEquipGasMeterLPRange", "1000")
                     RouteRun.SetText(w, "txtEquipGasMeterDiffRange", "100")
                     RouteRun.SetText(w, "txtEquipGasMeterSpecificGravity", "0.65")
                 End Sub)
            p.Click("btnEquipGasMeterCalcCoef")
            Assert.Contains("can not be calculated", File.ReadAllText(p.UserFolder & "GasMeterCoef.txt"))
            p.Do(Sub(w)
                     Assert.True(IsDBNull(CType(RouteRun.Member(w, "m_bsEquipmentGasMeter"), BindingSource).Current("GasCoefficient")))
                     RouteRun.SetText(w, "txtEquipGasMeterPlateSize", "1.25")
                 End Sub)
            p.Click("btnEquipGasMeterCalcCoef")
            p.Click("btnSaveGasMeter")

            Assert.Equal(30.48, CDbl(p.Scalar(sRoute, "SELECT GasCoefficient FROM EquipmentGasMeter WHERE PropertyNumber = @p1", "42-001")), 2)
        End Using
    End Sub

    ' A gas engine as the pumping unit's driver brings its default fuel basis and rate.
    <Fact>
    Public Sub PumpingUnit_GasDriverDefaults_Saved()
        Using p As New RouteRun()
            Dim sRoute As String = prvStartDemo(p)
            p.SelectTab("m_tbMain", 2)
            p.SelectTab("m_tbEquipment", 3)
            p.Answer(Of dfrmEquipmentDate2)(Sub(d)
                                                d.EquipmentDate = #8/1/2009#
                                                d.DialogResult = DialogResult.OK
                                            End Sub)
            p.Click("btnAddPumpingUnit")
            p.Do(Sub(w) RouteRun.Member(w, "cboEquipPumpingUnitDriverType").EditValue = "GAS")
            p.Click("btnSavePumpingUnit")

            Assert.Equal({"GAS MMBTU/BHP-HR 0.008"}, prvRows(p, sRoute, "SELECT PumpingUnitDriverType, PumpingUnitFuelBasis, PumpingUnitDriverFuelRate FROM EquipmentPumpingUnit"))
        End Using
    End Sub

    ' Odometer readings 1000 on 8/4 and 1500 on 8/5 with a factor of 1.1: 550 bbl on 8/5.
    <Fact>
    Public Sub WaterMeter_OdometerBarrels_Saved()
        Using p As New RouteRun()
            Dim sRoute As String = prvStartDemo(p, "UPDATE EquipmentDataCollected SET EquipDatWaterMeter = @p1", True)
            p.SelectTab("m_tbDaily", 5)
            prvMoveDay(p, "btnPrevious")
            For Each aDay() As String In {New String() {"1000", "1", "", "btnNext"}, New String() {"1500", "1.1", "550", "btnPrevious"}}
                Dim a() As String = aDay
                p.Do(Sub(w)
                         RouteRun.Member(w, "chkDailyWaterMeterUseOdometer").Checked = True
                         RouteRun.SetText(w, "txtDailyWaterMeterReading", a(0))
                         RouteRun.SetText(w, "txtDailyWaterMeterFactor", a(1))
                         prvCall(w, "txtDailyWaterMeter_Leave", Nothing, EventArgs.Empty)
                         Assert.Equal(a(2), RouteRun.Member(w, "txtDailyWaterMeterBbls").Text)
                     End Sub)
                prvMoveDay(p, a(3))
            Next

            Assert.Equal({"8/4 1000.0", "8/5 1500.0 550.0"}, prvRows(p, sRoute, "SELECT [Date], MtrReading, Bbls FROM DailyTicket WHERE DispositionCode = 'WTRMTR' ORDER BY [Date]"))
        End Using
    End Sub

    ' Clear Comments and Reasons on the Status tab and on the Wellhead tab, for a day with 6 hours
    ' down, then saved: the day's comments, reasons and downtime are gone.
    <Theory>
    <InlineData(True, "btnStatusClearCommentsAndReasons", "btnSaveStatus", "SELECT Status, Reason1, Comments, Downtime FROM DailyStatus WHERE [Date] = @p1")>
    <InlineData(False, "btnClearCommentsAndReasons", "btnPrevious", "SELECT Status, Reason1, Comments, 24 - HoursProduced FROM Daily WHERE [Date] = @p1 AND PropertyNumber = @p2")>
    Public Sub ClearCommentsAndReasons_Saved(ByVal bStatus As Boolean, ByVal sClear As String, ByVal sSave As String, ByVal sSql As String)
        Using p As New RouteRun()
            Dim sRoute As String = prvDemo(p)
            p.Sql(sRoute, "UPDATE EquipmentDataCollected SET EquipDatStatus = @p1, EquipDatWellhead = @p2", bStatus, Not bStatus)
            If bStatus Then
                p.Sql(sRoute, "INSERT INTO DailyStatus (PropertyNumber, [Date], Status, ProducingMethod, TbgPressure, CsgPressure, Choke, Downtime, Reason1, Comments) " &
                              "VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10)", "42-001", Today, "PR", "FLOWING", 100, 200, 16, 6, "MECH", "pump noisy")
            Else
                p.Sql(sRoute, "UPDATE Daily SET Status = @p1, HoursProduced = @p2, Reason1 = @p3, Comments = @p4 WHERE [Date] = @p5 AND PropertyNumber = @p6", "PR", 18, "MECH", "pump noisy", Today, "42-001")
            End If
            p.Start(sRoute, Today)
            p.SelectTab("m_tbDaily", If(bStatus, 10, 2))
            p.AnswerMessage("Want to clear comments and reasons?", DialogResult.Yes)
            p.Click(sClear)
            prvMoveDay(p, sSave)

            Assert.Equal({If(bStatus, "PR", "PR 0.0")}, prvRows(p, sRoute, sSql, Today, "42-001"))
        End Using
    End Sub

    ' Autofill copies the day before's compressor readings into the day's record, and the tab shows
    ' them at once, also after the pumper left a box of the tab (its binding wrote it into the row).
    <Fact>
    Public Sub Compressor_Autofill_ShowsTheCopiedValues()
        Using p As New RouteRun()
            RouteRun.SetGlobal("bCompressorAllowAutofill", True)
            Dim sRoute As String = prvDemo(p)
            p.Sql(sRoute, "UPDATE EquipmentDataCollected SET EquipDatCompressor = @p1", True)
            For Each aDay() As Object In {New Object() {Today.AddDays(-1), 50, 300}, New Object() {Today, 40, 280}}
                p.Sql(sRoute, "INSERT INTO DailyCompressor (PropertyNumber, [Date], SuctionPres, DischargePres) VALUES (@p1, @p2, @p3, @p4)", "42-001", aDay(0), aDay(1), aDay(2))
            Next
            p.Start(sRoute, Today)
            p.SelectTab("m_tbDaily", 6)
            p.Do(Sub(w) CType(RouteRun.Member(w, "txtInletSepPres"), Control).DataBindings("EditValue").WriteValue())
            p.Click("btnCompAutofill")

            p.Do(Sub(w) Assert.Equal({"50", "300"}, {RouteRun.Member(w, "txtSuctionPres").Text, RouteRun.Member(w, "txtDischargePres").Text}))
        End Using
    End Sub

    ' A saved SI day set back to PR: leaving the status box blanks the SI pressure and hours, and PR is
    ' saved with them empty.
    <Fact>
    Public Sub Status_SavedSIBackToPR_SavedWithoutShutInValues()
        Using p As New RouteRun()
            Dim sRoute As String = prvDemo(p)
            p.Sql(sRoute, "UPDATE EquipmentDataCollected SET EquipDatStatus = @p1, EquipDatWellhead = @p2", True, False)
            p.Sql(sRoute, "INSERT INTO DailyStatus (PropertyNumber, [Date], Status, ProducingMethod, TbgPressure, CsgPressure, Choke, Downtime, ShutInPressure, ShutInHours, Reason1, Comments) " &
                          "VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)", "42-001", Today, "SI", "FLOWING", 100, 200, 16, 24, 250, 24, "WEATHER", "shut in for storm")
            p.Start(sRoute, Today)
            p.SelectTab("m_tbDaily", 10)
            p.Do(Sub(w)
                     RouteRun.Member(w, "cboStatusStatus").EditValue = "PR"
                     RouteRun.SetText(w, "txtStatusDownTime", "0")
                     prvCall(w, "cboStatusStatus_Validating", RouteRun.Member(w, "cboStatusStatus"), New System.ComponentModel.CancelEventArgs())
                 End Sub)
            p.Click("btnSaveStatus")

            Assert.Equal({"PR 0"}, prvRows(p, sRoute, "SELECT Status, Downtime, ShutInPressure, ShutInHours FROM DailyStatus WHERE [Date] = @p1", Today))
        End Using
    End Sub

    ' An electric compressor burns no fuel: the day before is shown with its fuel blanked, with no
    ' error, and the window goes on to the next day.
    <Fact>
    Public Sub Compressor_ElectricDriver_DaysMoveWithoutError()
        Using p As New RouteRun()
            Dim sRoute As String = prvDemo(p)
            p.Sql(sRoute, "UPDATE EquipmentDataCollected SET EquipDatCompressor = @p1", True)
            p.Sql(sRoute, "INSERT INTO EquipmentCompressor (PropertyNumber, [Date], CompressorDriverType) VALUES (@p1, @p2, @p3)", "42-001", #7/1/2009#, "ELECTRIC")
            p.Start(sRoute, Today)
            p.SelectTab("m_tbDaily", 6)
            prvMoveDay(p, "btnPrevious")
            prvMoveDay(p, "btnNext")

            Assert.Empty(p.Messages)
            p.Do(Sub(w) Assert.Equal(Today, CType(RouteRun.Member(w, "m_bsDailySummary"), BindingSource).Current("Date")))
        End Using
    End Sub

    ' A gas compressor down 20 hours for mechanics and 10 for conditions has no running hours left:
    ' no fuel is worked out for the day, and none is saved.
    <Fact>
    Public Sub Compressor_DownMoreThanADay_SavesNoFuel()
        Using p As New RouteRun()
            Dim sRoute As String = prvDemo(p)
            p.Sql(sRoute, "UPDATE EquipmentDataCollected SET EquipDatCompressor = @p1", True)
            p.Sql(sRoute, "INSERT INTO EquipmentCompressor (PropertyNumber, [Date], CompressorDriverType, CompressorFuelBasis, CompressorFuelRate) VALUES (@p1, @p2, @p3, @p4, @p5)",
                  "42-001", #7/1/2009#, "GAS", "MCFD", 120)
            p.Start(sRoute, Today)
            p.SelectTab("m_tbDaily", 6)
            p.Do(Sub(w)
                     RouteRun.Member(w, "txtMechDowntime").EditValue = 20
                     RouteRun.Member(w, "txtCondDowntime").EditValue = 10
                     prvCall(w, "CompValidation_Validating", RouteRun.Member(w, "txtCondDowntime"), New System.ComponentModel.CancelEventArgs())
                 End Sub)
            p.SelectTab("m_tbDaily", 0)

            Assert.True(p.Said("can not exceed 24 hours"))
            Assert.Equal({"20 10"}, prvRows(p, sRoute, "SELECT MechDowntime, CondDowntime, CompFuel FROM DailyCompressor WHERE [Date] = @p1", Today))
        End Using
    End Sub

    ' A gas driver's saved fuel rate stays when the pumper goes to another lease, comes back and
    ' chooses the record's date: no save question, and the rate is shown and kept.
    <Theory>
    <InlineData("EquipmentPumpingUnit", "PumpingUnitDriverType", "PumpingUnitFuelBasis", "PumpingUnitDriverFuelRate", 3, "cboEquipmentPumpingUnitDate", "txtPumpingUnitDriverFuelRate", 0.012)>
    <InlineData("EquipmentCompressor", "CompressorDriverType", "CompressorFuelBasis", "CompressorFuelRate", 5, "cboEquipmentCompressorDate", "txtEquipCompressorDriverFuelRate", 0.02)>
    Public Sub GasDriver_OtherLeaseAndBack_KeepsTheSavedFuelRate(ByVal sTable As String, ByVal sType As String, ByVal sBasis As String, ByVal sRate As String,
                                                                 ByVal iTab As Integer, ByVal sDates As String, ByVal sRateBox As String, ByVal dRate As Double)
        Using p As New RouteRun()
            Dim sRoute As String = prvDemo(p)
            For Each dtm As Date In {#7/1/2009#, #8/1/2009#}
                p.Sql(sRoute, String.Format("INSERT INTO {0} (PropertyNumber, [Date], {1}, {2}, {3}) VALUES (@p1, @p2, @p3, @p4, @p5)", sTable, sType, sBasis, sRate), "42-001", dtm, "GAS", "MMBTU/BHP-HR", dRate)
            Next
            p.Sql(sRoute, String.Format("INSERT INTO {0} (PropertyNumber, [Date]) VALUES (@p1, @p2)", sTable), "42-002", #7/1/2009#)
            p.Start(sRoute, Today)
            p.SelectTab("m_tbMain", 2)
            p.SelectTab("m_tbEquipment", iTab)
            For Each sLease As String In {"42-002", "42-001"}
                Dim s As String = sLease
                p.Do(Sub(w) RouteRun.Member(w, "cboLeaseSummary").EditValue = s)
            Next
            p.Do(Sub(w) RouteRun.Member(w, sDates).EditValue = #8/1/2009#)

            Assert.Empty(p.Messages)
            p.Do(Sub(w) Assert.Equal(dRate, CDbl(RouteRun.Member(w, sRateBox).EditValue), 3))
            Assert.Equal({dRate, dRate}, p.Table(sRoute, String.Format("SELECT {0} FROM {1} WHERE PropertyNumber = @p1", sRate, sTable), "42-001").Rows.Cast(Of DataRow)().Select(Function(dr) Math.Round(CDbl(dr(0)), 3)))
        End Using
    End Sub

    ' An oil run's closing gauge taken to a tank whose gauge the day has not yet got: the day's gauge
    ' becomes the closing gauge, with no error.
    <Fact>
    Public Sub RunTicket_ClosingGaugeToAnUngaugedTank_Transferred()
        Using p As New RouteRun()
            Dim sRoute As String = prvStartDemo(p, "UPDATE Daily SET TankGauge1 = NULL WHERE [Date] = @p1", Today)
            p.SelectTab("m_tbDaily", 3)
            p.Click("btnAddRunTicket")
            p.Do(Sub(w)
                     RouteRun.Member(w, "cboRunTicketTankNumber").EditValue = 1
                     RouteRun.Member(w, "txtTicketNoRunTicket").EditValue = "T101"
                     RouteRun.Member(w, "txtBblsOil").EditValue = 60.1
                     prvGauges(w, "m_txtRunTicket", "9", "6")
                 End Sub)
            p.AnswerMessage("Want to transfer closing gauge to Tank No 1?", DialogResult.Yes)
            p.Click("btnSaveRunTicket")

            Assert.Empty(p.Messages.Where(Function(m) Not m.Contains("transfer closing gauge")))
            p.Do(Sub(w) Assert.Equal("6-0.0", CType(RouteRun.Member(w, "m_bsDailySummary"), BindingSource).Current("TankGauge1")))
        End Using
    End Sub

    ' A gas pumping unit's fuel of 30 Mcfd on a lease with no gas meter: 6 hours down burn 22.5 Mcf,
    ' with no error.
    <Fact>
    Public Sub PumpingUnit_McfdFuelWithoutAGasMeter_Calculated()
        Using p As New RouteRun()
            Dim sRoute As String = prvDemo(p)
            p.Sql(sRoute, "DELETE FROM EquipmentGasMeter WHERE PropertyNumber = @p1", "42-001")
            p.Sql(sRoute, "UPDATE EquipmentDataCollected SET EquipDatWellhead = @p1, EquipDatGasMeter = @p2", True, False)
            p.Sql(sRoute, "INSERT INTO EquipmentPumpingUnit (PropertyNumber, [Date], PumpingUnitDriverType, PumpingUnitFuelBasis, PumpingUnitDriverFuelRate) VALUES (@p1, @p2, @p3, @p4, @p5)",
                  "42-001", #7/1/2009#, "GAS", "MCFD", 30)
            p.Start(sRoute, Today)
            p.SelectTab("m_tbDaily", 2)
            p.Do(Sub(w)
                     RouteRun.Member(w, "txtDailyPumpingUnitDowntime").EditValue = 6
                     RouteRun.SetText(w, "cboDailyPumpingUnitReason", "MECH")
                     prvCall(w, "txtDailyPumpingUnitDowntime_Validating", RouteRun.Member(w, "txtDailyPumpingUnitDowntime"), New System.ComponentModel.CancelEventArgs())
                 End Sub)

            Assert.Empty(p.Messages)
            p.Do(Sub(w) Assert.Equal("22.5", RouteRun.Member(w, "txtPumpingUnitDriverFuel").Text))
        End Using
    End Sub

    ' A compressor that was electric and from 8/5 has no driver type set: after the electric day, the
    ' fuel box of 8/5 takes typing again.
    <Fact>
    Public Sub Compressor_AfterAnElectricDay_FuelCanBeTyped()
        Using p As New RouteRun()
            Dim sRoute As String = prvDemo(p)
            p.Sql(sRoute, "UPDATE EquipmentDataCollected SET EquipDatCompressor = @p1", True)
            p.Sql(sRoute, "INSERT INTO EquipmentCompressor (PropertyNumber, [Date], CompressorDriverType) VALUES (@p1, @p2, @p3)", "42-001", #7/1/2009#, "ELECTRIC")
            p.Sql(sRoute, "INSERT INTO EquipmentCompressor (PropertyNumber, [Date]) VALUES (@p1, @p2)", "42-001", Today)
            p.Start(sRoute, Today)
            p.SelectTab("m_tbDaily", 6)
            prvMoveDay(p, "btnPrevious")
            prvMoveDay(p, "btnNext")

            p.Do(Sub(w) Assert.False(RouteRun.Member(w, "txtCompFuel").Properties.ReadOnly))
        End Using
    End Sub

    ' Under a culture with a comma decimal separator and d.M.yyyy dates, rows are still found by their
    ' keys: the Daily row of 42-001 on 8/5 (key PropertyNumber and Date) is updated, and the row of a
    ' float key is deleted.
    <Fact>
    Public Sub UpdateDataTable_GermanCulture_DateAndNumberKeysFindTheirRows()
        Using p As New RouteRun()
            Dim sRoute As String = prvDemo(p)
            Dim iDays As Integer = CInt(p.Scalar(sRoute, "SELECT COUNT(*) FROM Daily"))
            p.Sql(sRoute, "CREATE TABLE [Reading] ([Value] float NOT NULL PRIMARY KEY)")
            For Each dbl As Double In {1.5, 2.5}
                p.Sql(sRoute, "INSERT INTO [Reading] ([Value]) VALUES (@p1)", dbl)
            Next
            Dim dtDaily As DataTable = p.Table(sRoute, "SELECT * FROM Daily WHERE PropertyNumber = @p1 AND [Date] = @p2", "42-001", Today)
            dtDaily.Rows(0)("Comments") = "Checked"
            Dim dtReading As DataTable = p.Table(sRoute, "SELECT * FROM [Reading] WHERE [Value] = @p1", 1.5)
            dtReading.Rows(0).Delete()
            Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
            Dim sErrors As String = ""
            Try
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                Assert.True(prvUpdateDataTable(sRoute, dtDaily, "Daily", sErrors), sErrors)
                Assert.True(prvUpdateDataTable(sRoute, dtReading, "Reading", sErrors), sErrors)
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try

            Assert.Equal({"Checked"}, prvRows(p, sRoute, "SELECT Comments FROM Daily WHERE PropertyNumber = @p1 AND [Date] = @p2", "42-001", Today))
            Assert.Equal(iDays, CInt(p.Scalar(sRoute, "SELECT COUNT(*) FROM Daily")))
            Assert.Equal({"2.5"}, prvRows(p, sRoute, "SELECT [Value] FROM [Reading]"))
        End Using
    End Sub

    ' Rows are found by every column of their key, a bit or a uniqueidentifier too: of two rows that
    ' share the int, the one deleted goes and the one updated stays, updated.
    <Theory>
    <InlineData("bit", "1", "0")>
    <InlineData("uniqueidentifier", "'0f8fad5b-d9cb-469f-a165-70867728950e'", "'7c9e6679-7425-40de-944b-e07fc1f90ae7'")>
    Public Sub UpdateDataTable_KeyedByBitOrGuid_DeletesAndUpdatesOnlyItsRow(ByVal sType As String, ByVal sDeleted As String, ByVal sKept As String)
        Using p As New RouteRun()
            Dim sRoute As String = prvDemo(p)
            p.Sql(sRoute, "CREATE TABLE [Keyed] ([Id] " & sType & " NOT NULL, [No] int NOT NULL, [Note] nvarchar(10), PRIMARY KEY ([Id], [No]))")
            For Each sId As String In {sDeleted, sKept}
                p.Sql(sRoute, "INSERT INTO [Keyed] ([Id], [No]) VALUES (" & sId & ", 5)")
            Next
            Dim dtDeleted As DataTable = p.Table(sRoute, "SELECT * FROM [Keyed] WHERE [Id] = " & sDeleted)
            dtDeleted.Rows(0).Delete()
            Dim dtKept As DataTable = p.Table(sRoute, "SELECT * FROM [Keyed] WHERE [Id] = " & sKept)
            dtKept.Rows(0)("Note") = "Kept"
            Dim sErrors As String = ""

            Assert.True(prvUpdateDataTable(sRoute, dtDeleted, "Keyed", sErrors), sErrors)
            Assert.True(prvUpdateDataTable(sRoute, dtKept, "Keyed", sErrors), sErrors)
            Assert.Equal({"Kept"}, prvRows(p, sRoute, "SELECT [Note] FROM [Keyed]"))
        End Using
    End Sub

#Region "Helpers"

    ' The demo route in the user folder.
    Private Shared Function prvDemo(ByVal p As RouteRun) As String
        Dim sRoute As String = p.UserFolder & "Data\DEMO_0001.sdf"
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Templates", "DEMO_0001.sdf"), sRoute)
        Return sRoute
    End Function

    ' The demo route, a statement run on it (the statement, then its values @p1, ...), and the
    ' program started on it.
    Private Shared Function prvStartDemo(ByVal p As RouteRun, ByVal ParamArray aSql() As Object) As String
        Dim sRoute As String = prvDemo(p)
        If aSql.Length > 0 Then p.Sql(sRoute, CStr(aSql(0)), aSql.Skip(1).ToArray())
        p.Start(sRoute, Today)
        Return sRoute
    End Function

    ' Previous or Next, with the day's calculation run again at once (the window skips one that
    ' follows the last within a tenth of a second).
    Private Shared Sub prvMoveDay(ByVal p As RouteRun, ByVal sButton As String)
        RouteRun.SetGlobal("dtmLastCalcTime", Date.MinValue)
        p.Click(sButton)
    End Sub

    ' Opening and closing gauges in whole feet, typed into the feet and inch boxes.
    Private Shared Sub prvGauges(ByVal w As Form, ByVal sPrefix As String, ByVal sOpenFeet As String, ByVal sCloseFeet As String)
        RouteRun.SetText(w, sPrefix & "OpenGaugeFeet", sOpenFeet)
        RouteRun.SetText(w, sPrefix & "OpenGaugeInch", "0")
        RouteRun.SetText(w, sPrefix & "CloseGaugeFeet", sCloseFeet)
        RouteRun.SetText(w, sPrefix & "CloseGaugeInch", "0")
    End Sub

    ' A handler of the window, called as its event calls it.
    Private Shared Sub prvCall(ByVal w As Form, ByVal sMethod As String, ByVal ParamArray args() As Object)
        w.GetType().GetMethod(sMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(w, args)
    End Sub

    ' The rows of a query, each as its values joined by spaces (empty values left out, dates as M/d).
    Private Shared Function prvRows(ByVal p As RouteRun, ByVal sRoute As String, ByVal sSql As String, ByVal ParamArray values() As Object) As String()
        Return p.Table(sRoute, sSql, values).Rows.Cast(Of DataRow)().Select(Function(dr) String.Join(" ", dr.ItemArray.Where(Function(o) Not IsDBNull(o) AndAlso Not "".Equals(o)) _
            .Select(Function(o) If(TypeOf o Is Date, CDate(o).ToString("M/d"), If(TypeOf o Is Double, CDbl(o).ToString("0.0##"), o.ToString()))))).ToArray()
    End Function

    ' SqlDBCE3.UpdateDataTable (a module the tests can't name) writing dt's rows to the route's table by
    ' key, rows not found added; sErrors gets what it reports.
    Private Shared Function prvUpdateDataTable(ByVal sRoute As String, ByVal dt As DataTable, ByVal sTable As String, ByRef sErrors As String) As Boolean
        Dim args() As Object = {dt, New WinPumperPal_DataAccessPkg.SqlDBCE("Data Source=" & sRoute), sTable, "", False}
        Dim bDone As Boolean = CBool(RouteRun.CallModule("SqlDBCE3", "UpdateDataTable", args))
        sErrors = CStr(args(3))
        Return bDone
    End Function

#End Region

End Class
