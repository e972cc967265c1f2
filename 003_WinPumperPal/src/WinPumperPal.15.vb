' Carries a lease's previous-day daily record forward into a new daily record, saves the result
' through a Daily table adapter, and pre-creates empty daily rows across a date range. Autofill
' and AutofillForced share one pattern: find the current row and the same property's previous-day
' row, fill the current row's gaps, end the binding edit, save the Daily table, and refresh the
' tank display. A module-level creating flag is raised around this work. The last routine resets
' the water-haul entry controls and highlights the required ones for certain ticket types.
Imports WinPumperPal.CommonTypes
Imports WinPumperPal.Conversion
Imports WinPumperPal.clsCalc
Imports WinPumperPal.clsFormat


Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region "---- Member Variables ----"

#End Region


    ''' <summary>
    ''' Fills a new daily row from the previous day's row, copying a field only where IsNothing2
    ''' reports it unset in the new row, so values already entered are kept. The exceptions are oil
    ''' and water production, oil sales and water disposition, which are always cleared. When either
    ''' row is missing, the only change is defaulting CalcGas to True.
    ''' </summary>
    Public Sub prvAutofillDaily2(ByVal rowPreviousDaily As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyRow,
                                ByVal rowNewDaily As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyRow)
        d("prvAutofillDaily2")

        Dim dDowntimeHours As Double
        Dim sProducingMethod As String
        If Not rowPreviousDaily Is Nothing And Not rowNewDaily Is Nothing Then

            If IsNothing2(rowNewDaily!ProducingMethod) Then
                rowNewDaily!ProducingMethod = MNStr(rowPreviousDaily!ProducingMethod)
            End If

            sProducingMethod = CStr(rowNewDaily!ProducingMethod)

            ' For plunger and intermitting methods, bCalcDisplacPrev decides whether gas is
            ' computed or copied. When it is set, empty gas production and meter rate stay empty
            ' and CalcGas is forced True, overwriting any entered value. Other methods always copy
            ' the gas fields like ordinary carried fields.
            If sProducingMethod = "PLUNGER" OrElse
                    sProducingMethod = "PLUNGERDS" OrElse
                    sProducingMethod = "PLUNGERGLA" OrElse
                    sProducingMethod = "INTERMIT" Then

                If bCalcDisplacPrev Then
                    If IsNothing2(rowNewDaily!GasProduction) Then
                        rowNewDaily!GasProduction = DBNull.Value
                    End If

                    If IsNothing2(rowNewDaily!GasMeter1Rate) Then
                        rowNewDaily!GasMeter1Rate = DBNull.Value
                    End If

                    rowNewDaily!CalcGas = True
                Else
                    If IsNothing2(rowNewDaily!GasProduction) Then
                        rowNewDaily!GasProduction = rowPreviousDaily!GasProduction
                    End If

                    If IsNothing2(rowNewDaily!GasMeter1Rate) Then
                        rowNewDaily!GasMeter1Rate = rowPreviousDaily!GasMeter1Rate
                    End If

                    If IsNothing2(rowNewDaily!CalcGas) Then
                        rowNewDaily!CalcGas = rowPreviousDaily!CalcGas
                    End If
                End If

            Else
                If IsNothing2(rowNewDaily!GasProduction) Then
                    rowNewDaily!GasProduction = rowPreviousDaily!GasProduction
                End If

                If IsNothing2(rowNewDaily!GasMeter1Rate) Then
                    rowNewDaily!GasMeter1Rate = rowPreviousDaily!GasMeter1Rate
                End If

                If IsNothing2(rowNewDaily!CalcGas) Then
                    rowNewDaily!CalcGas = rowPreviousDaily!CalcGas
                End If
            End If

            ' bCalcDisplacAvg applies to every producing method: when set, cumulative gas is left
            ' empty rather than copied.
            If bCalcDisplacAvg Then
                If IsNothing2(rowNewDaily!GasCum) Then
                    rowNewDaily!GasCum = DBNull.Value
                End If
            Else
                If IsNothing2(rowNewDaily!GasCum) Then
                    rowNewDaily!GasCum = rowPreviousDaily!GasCum
                End If
            End If

            ' These volumes are cleared even if already entered, so a day's production is never
            ' inherited from the day before.
            rowNewDaily!OilProduction = DBNull.Value
            rowNewDaily!WaterProduction = DBNull.Value

            If IsNothing2(rowNewDaily!Status) Then rowNewDaily!Status = rowPreviousDaily!Status

            ' Downtime is read from the previous row, not the new one, so hours produced reflect
            ' yesterday's downtime. For example, 6 previous downtime hours give 18 hours produced
            ' if that field is empty.
            dDowntimeHours = MNDbl(rowPreviousDaily!DownTimeHours)

            ' A shut-in status overrides any entered values with 0 hours produced and 24 downtime
            ' hours. The status may itself have just been copied from the previous row.
            If MNStr(rowNewDaily!Status) = "SI" Then
                rowNewDaily!HoursProduced = 0
                rowNewDaily!DownTimeHours = 24
            Else
                If dDowntimeHours > 0 Then
                    If IsNothing2(rowNewDaily!HoursProduced) Then
                        rowNewDaily!HoursProduced = 24 - dDowntimeHours
                    End If
                Else
                    If IsNothing2(rowNewDaily!HoursProduced) Then
                        rowNewDaily!HoursProduced = 24
                    End If
                End If
            End If

            If IsNothing2(rowNewDaily!ChokeSize) Then rowNewDaily!ChokeSize = rowPreviousDaily!ChokeSize
            If IsNothing2(rowNewDaily!BHP) Then rowNewDaily!BHP = rowPreviousDaily!BHP
            If IsNothing2(rowNewDaily!TubingPressure) Then rowNewDaily!TubingPressure = rowPreviousDaily!TubingPressure
            If IsNothing2(rowNewDaily!CasingPressure) Then rowNewDaily!CasingPressure = rowPreviousDaily!CasingPressure
            If IsNothing2(rowNewDaily!LinePressure) Then rowNewDaily!LinePressure = rowPreviousDaily!LinePressure
            If IsNothing2(rowNewDaily!Comments) Then rowNewDaily!Comments = rowPreviousDaily!Comments

            ' Tank gauges are passed through MNStr before assignment, unlike the other carried
            ' fields, which are copied as raw column values.
            If IsNothing2(rowNewDaily!TankGauge1) Then rowNewDaily!TankGauge1 = MNStr(rowPreviousDaily!TankGauge1)
            If IsNothing2(rowNewDaily!TankGauge2) Then rowNewDaily!TankGauge2 = MNStr(rowPreviousDaily!TankGauge2)
            If IsNothing2(rowNewDaily!TankGauge3) Then rowNewDaily!TankGauge3 = MNStr(rowPreviousDaily!TankGauge3)
            If IsNothing2(rowNewDaily!TankGauge4) Then rowNewDaily!TankGauge4 = MNStr(rowPreviousDaily!TankGauge4)
            If IsNothing2(rowNewDaily!TankGauge5) Then rowNewDaily!TankGauge5 = MNStr(rowPreviousDaily!TankGauge5)
            If IsNothing2(rowNewDaily!TankGauge6) Then rowNewDaily!TankGauge6 = MNStr(rowPreviousDaily!TankGauge6)

            If IsNothing2(rowNewDaily!TankGauge7) Then rowNewDaily!TankGauge7 = MNStr(rowPreviousDaily!TankGauge7)
            If IsNothing2(rowNewDaily!TankGauge8) Then rowNewDaily!TankGauge8 = MNStr(rowPreviousDaily!TankGauge8)
            If IsNothing2(rowNewDaily!TankGauge9) Then rowNewDaily!TankGauge9 = MNStr(rowPreviousDaily!TankGauge9)
            If IsNothing2(rowNewDaily!TankGauge10) Then rowNewDaily!TankGauge10 = MNStr(rowPreviousDaily!TankGauge10)
            If IsNothing2(rowNewDaily!TankGauge11) Then rowNewDaily!TankGauge11 = MNStr(rowPreviousDaily!TankGauge11)
            If IsNothing2(rowNewDaily!TankGauge12) Then rowNewDaily!TankGauge12 = MNStr(rowPreviousDaily!TankGauge12)

            rowNewDaily!OilSales = DBNull.Value
            rowNewDaily!WaterDisposition = DBNull.Value

            If IsNothing2(rowNewDaily!ShutInPressure) Then rowNewDaily!ShutInPressure = rowPreviousDaily!ShutInPressure
            If IsNothing2(rowNewDaily!ShutInHours) Then rowNewDaily!ShutInHours = rowPreviousDaily!ShutInHours

            If IsNothing2(rowNewDaily!CheckMeterGasProduction) Then rowNewDaily!CheckMeterGasProduction = rowPreviousDaily!CheckMeterGasProduction
            If IsNothing2(rowNewDaily!OilStock) Then rowNewDaily!OilStock = rowPreviousDaily!OilStock
            If IsNothing2(rowNewDaily!WaterStock) Then rowNewDaily!WaterStock = rowPreviousDaily!WaterStock

            If IsNothing2(rowNewDaily!CheckOilProduction) Then rowNewDaily!CheckOilProduction = rowPreviousDaily!CheckOilProduction
            If IsNothing2(rowNewDaily!CheckWaterProduction) Then rowNewDaily!CheckWaterProduction = rowPreviousDaily!CheckWaterProduction

            If IsNothing2(rowNewDaily!GasTemperature) Then rowNewDaily!GasTemperature = rowPreviousDaily!GasTemperature
            If IsNothing2(rowNewDaily!GasDifferential) Then rowNewDaily!GasDifferential = rowPreviousDaily!GasDifferential

            If IsNothing2(rowNewDaily!PumpingUnitDowntime) Then rowNewDaily!PumpingUnitDowntime = rowPreviousDaily!PumpingUnitDowntime
            If IsNothing2(rowNewDaily!PumpingUnitReason) Then rowNewDaily!PumpingUnitReason = rowPreviousDaily!PumpingUnitReason

            If IsNothing2(rowNewDaily!Reason1) Then rowNewDaily!Reason1 = rowPreviousDaily!Reason1
            If IsNothing2(rowNewDaily!Reason2) Then rowNewDaily!Reason2 = rowPreviousDaily!Reason2

            If IsNothing2(rowNewDaily!GasStaticRoots) Then rowNewDaily!GasStaticRoots = rowPreviousDaily!GasStaticRoots
            If IsNothing2(rowNewDaily!GasDifferentialRoots) Then rowNewDaily!GasDifferentialRoots = rowPreviousDaily!GasDifferentialRoots
        Else
            If IsNothing2(rowNewDaily!CalcGas) Then rowNewDaily!CalcGas = True
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Autofill, but fills through prvAutofillDaily instead of prvAutofillDaily2.
    ''' Nothing happens unless bDB is set. The display refresh runs even when no previous-day row
    ''' exists.
    ''' </summary>
    Public Sub AutofillForced()
        If bDB Then
            m_bCreatingDailySummary = True

            Dim rowCurrentDailySummary As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyRow
            rowCurrentDailySummary = prvGetCurrentDailySummaryRow()
            Dim rowPrevDay As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyRow
            rowPrevDay = prvGetPrevDayByLease(rowCurrentDailySummary.PropertyNumber, rowCurrentDailySummary._Date)
            If Not IsNothing(rowPrevDay) Then

                prvAutofillDaily(rowPrevDay, rowCurrentDailySummary)

                ' EndEdit commits pending binding-source edits into the row so the adapter's
                ' Update sends them along with the autofilled values.
                m_bsDailySummary.EndEdit()
                Dim ta As New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyTableAdapter
                ta.Connection.ConnectionString = sConnString
                ta.Update(m_dsWinPumperPal.Daily)
            End If

            prvDisplayDailySummaryDataOnDailyTanks2(rowCurrentDailySummary)

            m_bCreatingDailySummary = False
        End If
    End Sub

    ''' <summary>
    ''' Autofills the current daily row from the same property's previous day using
    ''' prvAutofillDaily2, saves the Daily table, then redisplays the row. If no previous-day row is
    ''' found, nothing is filled or saved, but the display is still refreshed.
    ''' </summary>
    Public Sub Autofill()
        If bDB Then
            m_bCreatingDailySummary = True

            Dim rowCurrentDailySummary As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyRow
            rowCurrentDailySummary = prvGetCurrentDailySummaryRow()
            Dim rowPrevDay As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyRow
            rowPrevDay = prvGetPrevDayByLease(rowCurrentDailySummary.PropertyNumber, rowCurrentDailySummary._Date)

            If Not IsNothing(rowPrevDay) Then
                prvAutofillDaily2(rowPrevDay, rowCurrentDailySummary)

                m_bsDailySummary.EndEdit()
                Dim ta As New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyTableAdapter
                ta.Connection.ConnectionString = sConnString
                ta.Update(m_dsWinPumperPal.Daily)
            End If

            prvDisplayDailySummaryDataOnDailyTanks2(rowCurrentDailySummary)

            m_bCreatingDailySummary = False
        End If
    End Sub

    ''' <summary>
    ''' Ensures a daily row exists for every date from dtBeginDate through dtEndDate inclusive.
    ''' Dates whose count is zero get a bare row, without autofill. A three-day range checks three
    ''' dates; a begin date after the end date adds nothing. Rows are added in memory even when bDB
    ''' is off, but they are saved only when it is on.
    ''' </summary>
    Private Sub prvCheckDailySummaryByDateRange(ByVal sPropertyNumber As String, ByVal dtBeginDate As Date, ByVal dtEndDate As Date)

        Dim dtIterativeDate As Date

        dtIterativeDate = dtBeginDate
        m_bCreatingDailySummary = True
        Try

        Do While dtIterativeDate <= dtEndDate
            If prvGetDailySummaryCount(sPropertyNumber, dtIterativeDate) = 0 Then
                prvAddDailySummaryWithoutAutofill(sPropertyNumber, dtIterativeDate)
            End If
            dtIterativeDate = DateAdd(DateInterval.Day, 1, dtIterativeDate)
        Loop

        If bDB Then
            m_bsDailySummary.EndEdit()
            Dim ta As New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyTableAdapter
            ta.Connection.ConnectionString = sConnString
            ta.Update(m_dsWinPumperPal.Daily)
        End If

        Finally
            m_bCreatingDailySummary = False
        End Try

    End Sub

    ''' <summary>
    ''' Creates a row holding only the property number, date and a processing status of "N", then
    ''' adds it to the in-memory Daily table. The row reaches the database only through a later
    ''' adapter Update.
    ''' </summary>
    Private Sub prvAddDailySummaryWithoutAutofill(ByVal sPropertyNumber As String, ByVal dtValue As Date)
        Dim rowNewDailySummary As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyRow = Nothing
        rowNewDailySummary = m_dsWinPumperPal.Daily.NewDailyRow
        rowNewDailySummary.PropertyNumber = sPropertyNumber
        rowNewDailySummary._Date = dtValue
        rowNewDailySummary.ProcessingStatus = "N"
        m_dsWinPumperPal.Daily.AddDailyRow(rowNewDailySummary)
    End Sub

    ''' <summary>
    ''' Every call first restores all eight water-haul controls to the window colour and clears
    ''' their error-provider messages, so highlighting from an earlier ticket type never lingers.
    ''' </summary>
    Public Sub prvHighlightRequiredForWaterHauls(ByVal sTicketType As String)
        cboWaterTicketType.BackColor = SystemColors.Window
        cboWaterHaulTankNumber.BackColor = SystemColors.Window
        txtTicketNoWaterHaul.BackColor = SystemColors.Window
        m_txtWaterHaulsOpenGaugeFeet.BackColor = SystemColors.Window
        m_txtWaterHaulsOpenGaugeInch.BackColor = SystemColors.Window
        m_txtWaterHaulsCloseGaugeFeet.BackColor = SystemColors.Window
        m_txtWaterHaulsCloseGaugeInch.BackColor = SystemColors.Window
        txtBblsWater.BackColor = SystemColors.Window

        m_dxErrorProvider.SetError(cboWaterHaulTankNumber, Nothing)
        m_dxErrorProvider.SetError(txtTicketNoWaterHaul, Nothing)
        m_dxErrorProvider.SetError(m_txtWaterHaulsOpenGaugeFeet, Nothing)
        m_dxErrorProvider.SetError(m_txtWaterHaulsOpenGaugeInch, Nothing)
        m_dxErrorProvider.SetError(m_txtWaterHaulsCloseGaugeFeet, Nothing)
        m_dxErrorProvider.SetError(m_txtWaterHaulsCloseGaugeInch, Nothing)
        m_dxErrorProvider.SetError(txtBblsWater, Nothing)
        m_dxErrorProvider.SetError(cboWaterTicketType, Nothing)

        ' Only WH, TKI and TFI ticket types mark the controls yellow as required. Any other value
        ' leaves them in the reset state.
        Select Case sTicketType
            Case "WH", "TKI", "TFI"
                cboWaterTicketType.BackColor = Color.Yellow
                cboWaterHaulTankNumber.BackColor = Color.Yellow
                txtTicketNoWaterHaul.BackColor = Color.Yellow
                m_txtWaterHaulsOpenGaugeFeet.BackColor = Color.Yellow
                m_txtWaterHaulsOpenGaugeInch.BackColor = Color.Yellow
                m_txtWaterHaulsCloseGaugeFeet.BackColor = Color.Yellow
                m_txtWaterHaulsCloseGaugeInch.BackColor = Color.Yellow
                txtBblsWater.BackColor = Color.Yellow
            Case Else
        End Select


    End Sub


End Class
