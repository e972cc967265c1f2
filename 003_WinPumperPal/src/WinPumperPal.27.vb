' Handles the main form's daily and equipment screens: it back-fills metered water and
' displacement gas volumes across days with no reading, checks entered values, and decides whether
' edits on the well test and run ticket tabs are saved or discarded. The two averaging routines
' share one pattern. They read the Daily row for the prior reading date first and keep it in
' drCheck. Then, for each later date, they load or create that day's row, pass both rows to
' prvAutofillDaily2, save through a table adapter and run prvCalcAndValidate. They work from form
' state (m_sPropertyNumber, m_dtmDate, sConnString), and afterwards reload the daily summary with
' m_bIsDailyChangingDate raised.
Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Windows.Forms
Imports WinPumperPal.Calculation
Imports WinPumperPal_DataAccessPkg

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region " Daily Calculations "

    ''' <summary>
    ''' Works only when both current and prior readings are present and the odometer box is checked.
    ''' It spreads the volume across the missing days only for INJECTION or SUPPLY wells with
    ''' averaging allowed and a prior reading older than yesterday. Every other case gets a
    ''' single-day volume from prvCalcMeterBbls.
    ''' </summary>
    Private Sub prvCalcWaterMeter()
        If Not IsNothing2(txtDailyWaterMeterReading.Text) And _
            Not IsNothing2(lblDailyPriorWaterMeterReading.Text) And _
            chkDailyWaterMeterUseOdometer.Checked = True Then

            ' A prior reading dated before yesterday means at least one day in between has no
            ' reading, which is the only case that offers averaging.
            Dim dtmYesterday As Date = GetPrevDay(m_dtmDate)

            ' Day count from the prior reading date to the current date; the gap limit below is
            ' tested on it.
            Dim iDias As Integer = NumberOfDaysBetweenDates(dtmPriorWaterMeterDate, m_dtmDate)

            If dtmPriorWaterMeterDate < dtmYesterday _
            And bAllowCalcAvgWtrInjRate _
            And (m_sProdMethLT = "INJECTION" Or m_sProdMethLT = "SUPPLY") Then
                ' Example: a prior reading 25 days back stops here. It does so before anything is
                ' saved, and no volume is put in the Bbls box.
                If iDias > 21 Then
                    Msg2.ErrMsg("Average injection will not be calculated since the last reading was on " & _
                    dtmPriorWaterMeterDate.ToString("M/d/yyyy") & " and is greater than 21 days", "")
                    Exit Sub
                End If

                ' The current reading is saved before the question, so it is stored even if the
                ' user answers No.
                Call prvSaveDailyWaterMeter()

                ' Yes runs the multi-day fill. No falls through to the ordinary single-day
                ' calculation.
                If Msg2.YesNoQuestionMsg("Want to calculate average rate for the missing previous days?", "PumperPal", MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    Dim sDateOut, sMsg As String
                    sDateOut = ""
                    sMsg = ""
                    Try
                        Dim iDays As Integer = NumberOfDaysBetweenDates(dtmPriorWaterMeterDate, m_dtmDate)
                        ' Example: current 1500, prior 1200 and a 3-day gap give 100 bbls per day.
                        ' That same figure is written to every filled day, including today.
                        Dim dMeterBblsAvg As Double = (MNDbl(txtDailyWaterMeterReading.Text) - MNDbl(lblDailyPriorWaterMeterReading.Text)) / iDays
                        ' The loop relies on this array holding the prior reading date, which it
                        ' treats as the source row rather than a day to fill.
                        Dim aDatesArray() As Date = CreateDateArray(dtmPriorWaterMeterDate, m_dtmDate)
                        Dim da As New DSWinPumperPalTableAdapters.DailyTableAdapter
                        da.Connection.ConnectionString = sConnString
                        Dim dt As New DSWinPumperPal.DailyDataTable
                        Dim dr As DataRow
                        Dim drCheck As DataRow = Nothing
                        Dim dtcheck As New DSWinPumperPal.DailyDataTable

                        Dim dawater As New DSWinPumperPalTableAdapters.DailyWaterMeterTableAdapter
                        dawater.Connection.ConnectionString = sConnString
                        Dim dtwater As New DSWinPumperPal.DailyWaterMeterDataTable
                        Dim rowwater As DataRow

                        Dim sPropertyNumber As String = m_sPropertyNumber
                        Dim sLeaseName As String = m_sLeaseName

                        ' drCheck must be loaded from the prior date before any later day reaches
                        ' prvAutofillDaily2, so the order of the dates matters.
                        For Each single_day As Date In aDatesArray

                            Dim dtmDate As Date = single_day
                            If dtmDate = dtmPriorWaterMeterDate Then
                                Try
                                    ' Rows(0) throws if no Daily row exists for the prior date.
                                    ' The error is shown and drCheck stays Nothing for the days
                                    ' that follow.
                                    da.FillByID(dtcheck, sPropertyNumber, single_day)
                                    drCheck = dtcheck.Rows(0)
                                Catch ex As Exception
                                    sMsg = "Error: updating daily on '" & Format(single_day, "MM/dd/yy") & vbCrLf & _
                                    ex.Message
                                    Msg2.ErrMsg(sMsg, "")
                                End Try
                            Else
                                'save container
                                Try
                                    da.FillByID(dt, sPropertyNumber, single_day)
                                    Dim blnAddRow As Boolean
                                    ' An existing Daily row for the day is reused. Otherwise a new
                                    ' row keyed by property number and date is created.
                                    If dt.Rows.Count = 0 Then
                                        blnAddRow = True
                                        dr = dt.NewDailyRow
                                        dr("PropertyNumber") = sPropertyNumber
                                        dr("Date") = dtmDate
                                    Else
                                        blnAddRow = False
                                        dr = dt.Rows(0)
                                    End If

                                    ' The prior-date row and this day's row are handed to
                                    ' prvAutofillDaily2 before the row is saved.
                                    prvAutofillDaily2(drCheck, dr)

                                    ' Only a newly created row is added to the table, which gives
                                    ' it the Added state so the Update inserts it. An existing row
                                    ' is updated in place.
                                    If blnAddRow = True Then
                                        dt.AddDailyRow(dr)
                                    End If

                                    Call da.Update(dr)
                                Catch ex As Exception
                                    sMsg = "Error: updating daily on '" & Format(single_day, "MM/dd/yy") & vbCrLf & _
                                    ex.Message
                                    Msg2.ErrMsg(sMsg, "")
                                End Try


                                'daily ticket save row

                                Try
                                    ' The meter volume is kept as a DailyWaterMeter record whose
                                    ' tank and ticket keys are both "0". This lookup finds the
                                    ' record for the day if it already exists.
                                    dawater.FillByID(dtwater, sPropertyNumber, dtmDate, "0", "0")

                                    Dim blnAddRowwater As Boolean
                                    If dtwater.Rows.Count = 0 Then
                                        blnAddRowwater = True
                                        rowwater = dtwater.NewDailyWaterMeterRow
                                        rowwater("PropertyNumber") = sPropertyNumber
                                        rowwater("Date") = dtmDate
                                        ' New meter records get the same fixed "0" keys, a WTRMTR
                                        ' disposition and a ticket date equal to the day, so the
                                        ' lookup above finds them again.
                                        rowwater("TankNumber") = "0"
                                        rowwater("TicketNumber") = "0"
                                        rowwater("TicketType") = "0"
                                        rowwater("DispositionCode") = "WTRMTR"
                                        rowwater("TicketDate") = dtmDate

                                    Else
                                        blnAddRowwater = False
                                        rowwater = dtwater.Rows(0)
                                    End If


                                    ' Only the current date keeps UseOdometer on. The back-filled
                                    ' days are stored as non-odometer entries.
                                    If dtmDate = m_dtmDate Then
                                        rowwater("UseOdometer") = True
                                    Else
                                        rowwater("UseOdometer") = False
                                    End If
                                    rowwater("Bbls") = dMeterBblsAvg

                                    If blnAddRowwater = True Then
                                        dtwater.AddDailyWaterMeterRow(rowwater)
                                    End If

                                    Call dawater.Update(rowwater)

                                Catch ex As Exception
                                    sMsg = "Error: updating daily ticket on '" & Format(single_day, "MM/dd/yy") & vbCrLf & _
                                        ex.Message
                                    Msg2.ErrMsg(sMsg, "")
                                End Try


                            End If

                            ' Recalculation runs for every date in the array, including the prior
                            ' reading date, even when that day's save failed.
                            prvCalcAndValidate(sDateOut, True, sPropertyNumber, dtmDate, False)
                        Next
                        ' The summary grid is refreshed only when the daily menu is showing.
                        ' m_bIsDailyChangingDate is raised only while it reloads and reselects.
                        If m_bIsDailyMenuActive Then
                            m_bIsDailyChangingDate = True
                            Call prvLoadDailySummary()
                            prvDailySummary_SelectionChanged()
                            m_bIsDailyChangingDate = False
                        End If
                    Catch ex As Exception
                        sMsg = "Error: calculating daily injection average " & vbCrLf & _
                            ex.Message
                        Msg2.ErrMsg(sMsg, "")
                    End Try
                Else
                    ' Reached when the user declines averaging. Only a positive result replaces
                    ' the value in the Bbls box, so zero or negative leaves it unchanged.
                    Dim dMeterBbls As Double = _
                        prvCalcMeterBbls(lblDailyPriorWaterMeterReading.Text, _
                            txtDailyWaterMeterReading.Text, _
                            txtDailyWaterMeterFactor.Text, _
                            chkDailyWaterMeterUseOdometer.Checked)
                    If dMeterBbls > 0 Then
                        txtDailyWaterMeterBbls.EditValue = dMeterBbls
                    End If
                End If

            Else
                ' Same single-day path for wells or gaps that do not qualify for averaging.
                Dim dMeterBbls As Double = _
                    prvCalcMeterBbls(lblDailyPriorWaterMeterReading.Text, _
                        txtDailyWaterMeterReading.Text, _
                        txtDailyWaterMeterFactor.Text, _
                        chkDailyWaterMeterUseOdometer.Checked)
                If dMeterBbls > 0 Then
                    txtDailyWaterMeterBbls.EditValue = dMeterBbls
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works when a current gas cumulative is entered and gas calculation is on. With no prior
    ''' cumulative on screen and look-back enabled, it searches the last 30 days for one and spreads
    ''' the volume. Otherwise it defers to prvCalculateDisplac.
    ''' </summary>
    Private Sub prvCalcDisplacGasMeter()

        If Not IsNothing2(m_txtDailyGasMeterCum.Text) And chkCalcGas.Checked Then
            If IsNothing2(m_txtDailyGasMeterPriorCum.Text) And bCalcDisplacPrev Then
                Dim drGasMeter As DataRow
                Dim dtmCurrentDate, dtmPrevDate As Date
                Dim iDays As Integer

                Dim sPropertyNumber As String = m_sPropertyNumber
                Dim sLease As String = m_sLeaseName
                Dim sMsg As String = ""
                dtmCurrentDate = m_dtmDate
                ' dtmEndDate and dtmBegDate are form-level fields, not locals, so this call
                ' overwrites them. For a current day D the search runs from D-31 to D-1.
                dtmEndDate = DateAdd(DateInterval.Day, -1, m_dtmDate)
                dtmBegDate = DateAdd(DateInterval.Day, -30, dtmEndDate)

                ' The current cumulative is read once here and stored on the current day's row.
                Dim dCurrentCumValue As Double = MNDbl(m_txtDailyGasMeterCum.Text)

                ' A returned row must supply GasCum and Date. Nothing means no earlier cumulative
                ' in the window, which only produces the warning below.
                drGasMeter = prvGetPriorGasCumFromDailyByLease2(sPropertyNumber, dtmBegDate, dtmEndDate)
                If Not drGasMeter Is Nothing Then
                    Dim dPrevCum As Double = MNDbl(drGasMeter("GasCum"))
                    dtmPrevDate = MNDate(drGasMeter("Date"))

                    iDays = NumberOfDaysBetweenDates(dtmPrevDate, dtmCurrentDate)

                    ' The gap must not exceed iCalcDisplacDaysPrev; a longer gap gives a warning
                    ' and nothing is written.
                    If iDays <= iCalcDisplacDaysPrev Then
                        Dim dValue As Double = dCurrentCumValue - dPrevCum
                        ' A cumulative lower than the prior one is treated as zero volume rather
                        ' than negative gas.
                        If dValue < 0 Then dValue = 0
                        ' Example: a cumulative of 1600 after a prior 1000 three days earlier
                        ' gives 600 in total and 200 per day.
                        Dim dGasRateAverage As Double = dValue / iDays

                        Dim aDatesArray() As Date = CreateDateArray(dtmPrevDate, dtmCurrentDate)
                        Dim da As New DSWinPumperPalTableAdapters.DailyTableAdapter
                        da.Connection.ConnectionString = sConnString
                        Dim dt As New DSWinPumperPal.DailyDataTable
                        Dim dr As DataRow
                        Dim drCheck As DataRow = Nothing
                        Dim dtcheck As New DSWinPumperPal.DailyDataTable

                        For Each single_day As Date In aDatesArray

                            Dim dtmDate As Date = single_day
                            ' The prior cumulative's day only supplies the source row and is not
                            ' rewritten.
                            If dtmDate = dtmPrevDate Then
                                Try
                                    da.FillByID(dtcheck, sPropertyNumber, single_day)
                                    drCheck = dtcheck.Rows(0)
                                Catch ex As Exception
                                    sMsg = "Error: updating daily on '" & Format(single_day, "MM/dd/yy") & vbCrLf & _
                                    ex.Message
                                    Msg2.ErrMsg(sMsg, "")
                                End Try
                            Else
                                'save container
                                Try
                                    da.FillByID(dt, sPropertyNumber, single_day)
                                    Dim blnAddRow As Boolean
                                    If dt.Rows.Count = 0 Then
                                        blnAddRow = True
                                        dr = dt.NewDailyRow
                                        dr("PropertyNumber") = sPropertyNumber
                                        dr("Date") = dtmDate
                                    Else
                                        blnAddRow = False
                                        dr = dt.Rows(0)
                                    End If

                                    prvAutofillDaily2(drCheck, dr)

                                    ' On the current day the cumulative is stored and CalcGas is
                                    ' cleared. The rate is the daily average or the whole
                                    ' difference, depending on bCalcDisplacAvg, and the same
                                    ' figure is shown in the flow box.
                                    If dtmDate = dtmCurrentDate Then

                                        If bCalcDisplacAvg Then
                                            dr("GasCum") = dCurrentCumValue
                                            dr("CalcGas") = False
                                            dr("GasMeter1Rate") = dGasRateAverage
                                            m_txtDailyGasMeterMcfdFlow.EditValue = dGasRateAverage
                                        Else
                                            dr("GasCum") = dCurrentCumValue
                                            dr("CalcGas") = False
                                            dr("GasMeter1Rate") = dValue
                                            m_txtDailyGasMeterMcfdFlow.EditValue = dValue
                                        End If
                                    Else

                                        ' Days in between get a null cumulative. In non-average
                                        ' mode their rate is 0, so the whole volume is booked on
                                        ' the current day.
                                        If bCalcDisplacAvg Then
                                            dr("GasCum") = DBNull.Value
                                            dr("CalcGas") = False
                                            dr("GasMeter1Rate") = dGasRateAverage
                                        Else
                                            dr("GasCum") = DBNull.Value
                                            dr("CalcGas") = False
                                            dr("GasMeter1Rate") = 0
                                        End If

                                    End If

                                    If blnAddRow = True Then
                                        dt.AddDailyRow(dr)
                                    End If

                                    Call da.Update(dr)
                                    ' After saving, drCheck takes this day's values, so each
                                    ' following day is filled from the day just saved. If the
                                    ' prior-date load failed, drCheck is Nothing and this line
                                    ' throws after the save, which the Catch reports.
                                    drCheck.ItemArray = dr.ItemArray
                                Catch ex As Exception
                                    sMsg = "Error: updating daily on '" & Format(single_day, "MM/dd/yy") & vbCrLf & _
                                    ex.Message
                                    Msg2.ErrMsg(sMsg, "")
                                End Try
                            End If

                            ' The message output goes to the shared modMain.sMsg, not a local.
                            prvCalcAndValidate(modMain.sMsg, True, sPropertyNumber, single_day, False)
                        Next

                        If m_bIsDailyMenuActive Then
                            m_bIsDailyChangingDate = True
                            Call prvLoadDailySummary()
                            prvDailySummary_SelectionChanged()
                            m_bIsDailyChangingDate = False
                        End If
                    Else
                        ' A gap longer than the allowed days leaves all rows untouched.
                        Msg2.WarnMsg("The previous gas cumulative on " & _
                            Format(dtmPrevDate, "MM-dd-yy") & " is more than " & _
                            iCalcDisplacDaysPrev.ToString & " days. Gas volume will not be calculated. ", _
                            "PumperPal")
                    End If
                Else
                    Msg2.WarnMsg("No previous cumulative is available to calculate the gas volume. ", _
                        "PumperPal")
                End If
            Else
                prvCalculateDisplac()
            End If
        End If
    End Sub

#End Region

#Region " Control Change "

    ''' <summary>
    ''' Ignored unless the water meter page is selected. Otherwise controls are re-enabled first and
    ''' the volume recalculated, so checking the box can start the averaging prompt.
    ''' </summary>
    Private Sub chkDailyWaterMeterUseOdometer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDailyWaterMeterUseOdometer.CheckedChanged
        If m_bIsDailyWaterMeterSelected = False Then Exit Sub
        Call prvEnableDailyWaterMeterControls()
        Call prvCalcWaterMeter()

    End Sub

#End Region

#Region " Daily Summary "

    ''' <summary>
    ''' Leaving either the meter reading or the factor recalculates the oil meter.
    ''' </summary>
    Private Sub txtMeterReading_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMeterFactor.Leave, txtMeterReading.Leave
        Call prvCalcOilMeter()
    End Sub

    Private Sub cboReasons1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboDailyPumpingUnitReason.KeyDown
        ' Delete or Space clears the selection. The assignment is late-bound on sender, so it
        ' needs Option Strict off and a control with EditValue.
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Space) Then
            sender.EditValue = Nothing
        End If
    End Sub

#End Region

#Region " Equipment Survey "

    Private Sub gridEquipmentTanks_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdEquipTanks.DataError
        ' Handling the event with Cancel set stops the grid from raising its default error for a
        ' bad cell value.
        e.Cancel = True
    End Sub

#End Region

#Region " Daily Gas Meter "

    Private Sub chkCalcGasCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalcGas.CheckedChanged
        ' Ignored unless the gas meter page is selected. Controls are re-enabled for the chart
        ' type before any recalculation.
        If m_bIsDailyGasMeterSelected = False Then Exit Sub
        Call prvEnableDailyGasMeterControls(m_lblDailyGasMeterChartType.Text)

        If chkCalcGas.Checked = True Then
            ' A calculated flow replaces user entry, so any error shown on the flow box is cleared
            ' first.
            m_dxErrorProvider.SetError(m_txtDailyGasMeterMcfdFlow, Nothing)
            Select Case m_lblDailyGasMeterChartType.Text
                Case "LINEAR"
                    Call prvCalculateLinearAndSqRoot()
                Case "SQ ROOT"
                    Call prvCalculateLinearAndSqRoot()
                Case "DISPLAC"
                    Call prvCalculateDisplac()
                ' ELECT charts have no calculation here; checking the box only changes which
                ' controls are enabled.
                Case "ELECT"

            End Select
        End If

    End Sub

    Private Sub chkIndeterminate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_cboxWaterMeter.CheckedChanged
        ' A third, indeterminate state is turned into unchecked, so the box is left only checked
        ' or unchecked.
        If sender.CheckState = CheckState.Indeterminate Then
            sender.CheckState = CheckState.Unchecked
        End If
    End Sub

#End Region

#Region " Daily Run Ticket "

    Private Sub cboRunTicketTankNumber_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRunTicketTankNumber.TextChanged
        Dim sPurchNo As String = ""
        ' cInt2 converts the typed tank number before the purchaser lookup.
        Dim iTankNumber As Integer = cInt2(cboRunTicketTankNumber.Text)

        If Not IsNothing(m_sPropertyNumber) Then
            ' sPurchNo is filled by the lookup as a message; a non-empty value is shown as an
            ' error while the label still takes the returned text.
            lblPurchNo.Text = prvGetPurchaserNo(m_sPropertyNumber, m_dtmEquipDate, iTankNumber, sPurchNo)
            If sPurchNo.Length Then
                Msg2.ErrMsg(sPurchNo, "")
            End If
        End If

    End Sub


    ''' <summary>
    ''' Runs when any of the four fields is left. It derives fluid level from joints and pump depth,
    ''' then pump submergence from pump depth and fluid level. Example: 30 joints to fluid of 100
    ''' total at a 5000 ft pump depth gives a fluid level of 1500 and a submergence of 3500.
    ''' </summary>
    Private Sub FluidLevelCalc(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJtFluid.Leave, txtTotalJoints.Leave, txtPumpDepth2.Leave, txtFluidLevel.Leave
        Dim dPumpSub, dPumpDepth As Double
        Dim dFluidLevel As Double = cDbl2(txtFluidLevel.Text)
        Dim dJointsToFluid As Double = cDbl2(txtJtFluid.Text)
        Dim dTotalJts As Double = cDbl2(txtTotalJoints.Text)
        dPumpDepth = cDbl2(txtPumpDepth2.Text)

        ' This message does not stop the method; the calculation below is skipped because it needs
        ' more total joints than joints to fluid.
        If dJointsToFluid > 0 And dTotalJts > 0 Then
            If dTotalJts < dJointsToFluid Then
                Msg2.ErrMsg("'Total Jts' can not be less than 'Jts to Fluid'", "")
            End If
        End If

        If dJointsToFluid > 0 And dTotalJts > 0 And dPumpDepth > 0 Then
            ' Equal joint counts compute nothing, so a fluid level typed by hand is kept.
            If dTotalJts > dJointsToFluid Then
                dFluidLevel = dJointsToFluid / dTotalJts * dPumpDepth
                txtFluidLevel.EditValue = dFluidLevel
            End If
        End If

        ' A fluid level computed above is a fraction of pump depth, so this error can only come
        ' from a typed fluid level.
        If dFluidLevel > 0 And dPumpDepth > 0 Then
            If dPumpDepth < dFluidLevel Then
                Msg2.ErrMsg("'Pump Depth' can not be less than 'Fluid Level'", "")
            End If
        End If
        ' Submergence is written only when pump depth is strictly greater; equal values leave the
        ' old submergence in place.
        If dFluidLevel > 0 And dPumpDepth > 0 Then
            If dPumpDepth > dFluidLevel Then
                dPumpSub = dPumpDepth - dFluidLevel
                txtPumpSub.EditValue = dPumpSub
            End If
        End If
    End Sub

#End Region

#Region " Daily Wellt Test "

    Private Sub btnCalcPumpEfficiencyWelltest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcPumpEfficiencyWelltest.Click
        Call prvCalcPumpEfficiency()
    End Sub

    Private Sub txtOilCut_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtOilCut.Validating
        Dim dx As DevExpress.XtraEditors.TextEdit = sender

        m_dxErrorProvider.SetError(dx, "")
        ' A non-numeric or empty oil cut is accepted. Only a number outside 0 to 1 sets the error
        ' and keeps focus in the box.
        If IsNumeric(dx.EditValue) Then
            If dx.EditValue < 0 Or dx.EditValue > 1 Then
                m_dxErrorProvider.SetError(dx, "Oil Cut must be between 0 and 1")
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaving the well test tab with unsaved changes asks to save. Yes saves only if validation
    ''' passes and otherwise keeps the user on the tab. No reloads the stored well test, discarding
    ''' edits, and sets m_bsReloadDailyTabs.
    ''' </summary>
    Private Sub tpDailyWelltest_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tpDailyWelltest.Validating
        If prvCheckForChangesDailyWellTest() = True Then
            If Msg2.YesNoWarningMsg("Want to save Welltest?", sApp, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' bResult is a shared field, not a local, so its value outlives this call.
                bResult = prvValidateDailyWellTest()
                If bResult = True Then
                    Call prvSaveDailyWellTest()
                    e.Cancel = False
                Else
                    Msg2.InfoMsg("Problems must be corrected to save Welltest", sApp)
                    e.Cancel = True
                End If
            Else
                Call prvLoadDailyWellTest(m_sPropertyNumber, m_dtmDate)
                m_bsReloadDailyTabs = True
                e.Cancel = False
            End If
        End If
    End Sub

    Private Sub tpDailyRunTickets_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tpDailyRunTickets.Validating
        ' A second Validating within half a second of the last recorded failure returns the stored
        ' bValidated result without asking again.
        et = Now.Subtract(dtmValidatedTime)
        If et.TotalSeconds < 0.5 Then
            e.Cancel = bValidated
            Exit Sub
        End If
        ' d2 records the call time and elapsed seconds.
        d2("tpDailyRunTickets_Validating-" & Now.ToString())
        d2(et.TotalSeconds.ToString)

        If prvCheckForChangesDailyRunTicket() = True Then

            r = Msg2.YesNoWarningMsg("Want to save Run Ticket?", sApp, MessageBoxDefaultButton.Button1)

            If r = Windows.Forms.DialogResult.Yes Then
                bResult = prvValidateRunTicket()
                If bResult = True Then


                    ' A valid run ticket is saved and e.Cancel is left as it was, so the tab
                    ' change goes ahead.
                    Call prvSaveDailyRunTicket()

                Else
                    Msg2.InfoMsg("Problems must be corrected to save run tickets", sApp)
                    ' Failure cancels the leave, moves focus back to the run ticket panel and
                    ' stamps the time used by the half-second check above.
                    bValidated = True
                    e.Cancel = True
                    m_pnlRunTickets.Focus()
                    dtmValidatedTime = Now
                End If
            Else
                ' Declining reloads the stored run ticket and re-highlights the required fields
                ' for its ticket type.
                Call prvLoadDailyRunTicket(m_sPropertyNumber, m_dtmDate)
                Call prvHighlightRequiredForRunTicket(MNStr(cboTicketType.EditValue))
                m_bsReloadDailyTabs = True
            End If
        End If

    End Sub

    Private Sub txtBo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBo.Validating
        Dim dx As DevExpress.XtraEditors.TextEdit = sender

        m_dxErrorProvider.SetError(dx, "")
        ' Wells marked not for allocation skip the Bo checks, and the error stays cleared.
        If chkNotForAllocation.CheckState = CheckState.Checked Then
            Exit Sub
        End If


        ' Errors here only show an icon. e.Cancel is never set, so focus can still leave with a
        ' negative or missing Bo.
        If IsNumeric(dx.EditValue) Then
            If dx.EditValue < 0 Then
                m_dxErrorProvider.SetError(dx, "Bo must be >= 0")
            End If
        Else
            If m_bIsDailyWelltestBoRequired Then
                m_dxErrorProvider.SetError(dx, "Bo is required")
            End If
        End If
    End Sub

    Private Sub txtBw_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBw.Validating
        Dim dx As DevExpress.XtraEditors.TextEdit = sender

        m_dxErrorProvider.SetError(dx, "")
        If chkNotForAllocation.CheckState = CheckState.Checked Then
            Exit Sub
        End If

        If IsNumeric(dx.EditValue) Then
            If dx.EditValue < 0 Then
                m_dxErrorProvider.SetError(dx, "Bw must be >= 0")
            End If
        Else
            ' Bw follows the Bo rules: required only when the flag is set, checked for negative
            ' values, and never cancelling the leave.
            If m_bIsDailyWelltestBwRequired Then
                m_dxErrorProvider.SetError(dx, "Bw is required")
            End If
        End If
    End Sub

    Private Sub txtMcfd_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMcfd.Validating
        Dim dx As DevExpress.XtraEditors.TextEdit = sender

        m_dxErrorProvider.SetError(dx, "")

        If chkNotForAllocation.CheckState = CheckState.Checked Then
            Exit Sub
        End If

        If IsNumeric(dx.EditValue) Then
            If dx.EditValue < 0 Then
                m_dxErrorProvider.SetError(dx, "Mcfd must be >= 0")
            End If
        Else
            ' Mcfd follows the same rules: skipped for not-for-allocation wells, and only flagged,
            ' not blocked.
            If m_bIsDailyWelltestMcfdRequired Then
                m_dxErrorProvider.SetError(dx, "Mcfd is required")
            End If
        End If
    End Sub


#End Region

#Region " Equipment Gas Meter "

    Private Sub btnEquipGasMeterCalcCoef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquipGasMeterCalcCoef.Click
        ' The coefficient is calculated only when this button is clicked, not when fields change.
        Call CalcGasMeterCoef()
    End Sub

    Private Sub cboEquipGasMeterType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipGasMeterType.SelectedIndexChanged
        ' Changing meter type, calc type or the calc-coefficient box all go to
        ' prvEnableEquipGasMeterControls to re-enable fields.
        Call prvEnableEquipGasMeterControls()
    End Sub

    Private Sub chkEquipGasMeterCalcCoef_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEquipGasMeterCalcCoef.CheckedChanged
        Call prvEnableEquipGasMeterControls()
    End Sub


#End Region

#Region " Equipment Pumping Unit "

    Private Sub cboEquipPumpingUnitDriverType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipPumpingUnitDriverType.SelectedIndexChanged
        ' The driver type decides which pumping unit driver fields are enabled.
        Call prvEnableEquipPumpingUnitDriverControls()
    End Sub

#End Region

#Region " Equipment Compressor "

    Private Sub cboEquipCompressorDriverType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipCompressorDriverType.SelectedIndexChanged
        ' The compressor driver type drives its control enabling the same way.
        Call prvEnableEquipCompressorDriverControls()
    End Sub

#End Region

#Region " Control Changed "

    Private Sub cboEquipGasMeterCalcType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipGasMeterCalcType.SelectedIndexChanged
        Call prvEnableEquipGasMeterControls()
    End Sub

#End Region

    Private Sub txtEquipGasMeterBTUFactor_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtEquipGasMeterBTUFactor.Validating
        Dim dx As DevExpress.XtraEditors.TextEdit = sender

        m_dxErrorProvider.SetError(dx, "")
        If IsNumeric(dx.EditValue) Then
            ' Only numeric values are checked; outside 0.5 to 4 the error is set and focus stays
            ' in the box.
            If dx.EditValue < 0.5 Or dx.EditValue > 4 Then
                m_dxErrorProvider.SetError(dx, "BTU Factor must be between .5 and 4")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub txtHours_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtHours.Validating
        Dim dx As DevExpress.XtraEditors.TextEdit = sender

        m_dxErrorProvider.SetError(dx, "")
        If IsNumeric(dx.EditValue) Then
            ' Hours must fall in (0, 24]. Zero is rejected while exactly 24 passes, and
            ' non-numeric input is not checked.
            If dx.EditValue <= 0 Or dx.EditValue > 24 Then
                m_dxErrorProvider.SetError(dx, "Hours must be > 0 and <= 24")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub txtEquipGasMeterTubeDia_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEquipGasMeterTubeDia.Leave
        ' Leaving the tube diameter recalculates the beta ratio, which depends on it.
        Call prvCalcBetaRatio()
    End Sub

End Class
