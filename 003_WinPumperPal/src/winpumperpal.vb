' Calculates and validates one lease's daily production for one day, and stores the results in the
' daily summary row. The equipment row's EquipDat flags decide which sections run: tank gauges,
' run tickets and meters, water hauls, water meter, plunger, gas meter, wellhead, well test and
' status. Oil and water production are today's stock plus what left the lease, minus the previous
' day's stock and what was transferred on. Every failing check sets one shared error flag, which
' decides the ProcessingStatus, whether stock and production are stored, and the return value.
' With bNoUI the rows are fetched by property number and date; otherwise the form's loaded dataset
' tables are used and labels and tooltips are updated.
Imports System.Drawing.Color
Imports DevExpress.Utils
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal_DataAccessPkg.DSWinPumperPal

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns False when the repeat-call guard skips the run or when any check set the error flag.
    ''' Otherwise it returns True, including when no daily row exists. On error sMsg gets the
    ''' validation text, it gets "No Equipment" when there is no equipment row, and it is empty on
    ''' success. In bNoUI mode the caller must pass sPropertyNumber and dtmDate, and dtmDate is
    ''' later replaced by the daily row's own date.
    ''' </summary>
    Public Function prvCalcAndValidate(ByRef sMsg As String, Optional ByVal bNoUI As Boolean = False, Optional ByVal sPropertyNumber As String = Nothing, _
            Optional ByVal dtmDate As Date = #12:00:00 AM#, Optional ByVal bCalcFromWelltest As Boolean = False) As Boolean

        ' The elapsed time is measured against dtmLastCalcTime, which is set only at the very end
        ' of a completed run.
        et = Now.Subtract(dtmLastCalcTime)

        ' In UI mode the argument is ignored and the form's current property is used, so the guard
        ' and every lookup refer to the lease on screen.
        If Not bNoUI Then
            sPropertyNumber = m_sPropertyNumber
        End If
        If Not bNoUI Then
            ' This guard applies in UI mode only. A second call within 0.1 s is skipped unless the
            ' form's date differs from the last calculated date while the property is unchanged.
            ' In that case it recalculates. A skipped call returns False before sMsg is cleared.
            If et.TotalSeconds < 0.1 And Not (m_dtmDate <> dtmLastCalcDate And sPropertyNumber = sLastCalcPropertyNumber) Then
                Return False
            End If
        End If

        ' sValidationMsgs is cleared so that the message text returned on error comes only from this run.
        sValidationMsgs = ""
        ' Clearing sMsg here means a successful run never hands back text left over from an
        ' earlier call.
        sMsg = ""

        ' These accumulators start at zero on each call because Double locals are
        ' zero-initialised, so every += below sums only this run's rows.
        Dim dOilAdjustment, dOilDisposition As Double
        Dim dTankOilStock, dTankWaterStock, dHorizontalStock As Double
        Dim dWaterDrawoff, dWaterDisposition As Double
        Dim dOilStockToday, dWaterStockToday As Double
        Dim dOilStockPreviousDay, dWaterStockPreviousDay As Double
        Dim dOilProduction, dWaterProduction As Double
        Dim dOilSales, dBBLSDayWaterMeter, dLACTBbls, dOilMeterBbls, dTLO, dOilTransferOn, dWaterTransferOn As Double
        Dim dWaterFromHauls As Double
        Dim datWaterHauls As DSWinPumperPal.DailyWaterHaulsRow
        Dim tblWaterHauls As DSWinPumperPal.DailyWaterHaulsDataTable
        Dim datEquip As DSWinPumperPal.EquipmentDataCollectedRow
        Dim datDaily As DSWinPumperPal.DailyRow
        Dim bIsTankError As Boolean
        Dim datLACT As DSWinPumperPal.DailyLACTRow
        Dim tblLACT As DSWinPumperPal.DailyLACTDataTable
        Dim datOilMeter As DSWinPumperPal.DailyOilMeterRow
        Dim tblOilMeter As DSWinPumperPal.DailyOilMeterDataTable
        Dim datRunTicket As DSWinPumperPal.DailyRunTicketRow
        Dim tblRunTicket As DSWinPumperPal.DailyRunTicketDataTable
        Dim datTanks As DSWinPumperPal.EquipmentTankRow
        Dim tblTanks As DSWinPumperPal.EquipmentTankDataTable
        Dim datWaterMeter As DSWinPumperPal.DailyWaterMeterRow
        Dim tblWaterMeter As DSWinPumperPal.DailyWaterMeterDataTable
        Dim dtmEquipDate As Date

        Dim dInchesTop, dInchesBottom, dOilInches As Decimal
        Dim h As Double
        Dim bIsValid As Boolean
        Dim sMsg1 As String
        Dim sOilMeterType As String
        Dim sTankGauge As String
        Dim sTankStrap As String
        Dim sTicketList As String
        Dim iCount As Integer
        Dim sTicketType As String
        Dim sTicketDescription As String
        Dim bCalcSales As Boolean
        Dim sSalesDescriptions As String
        Dim dTotalPlungerSalesTime As Double

        ' This single flag gathers errors from every section, not only the tanks. It controls the
        ' nulled stock and production, the "E" status and the False return.
        bIsTankError = False

        'Is the equipment row available?
        datEquip = Nothing
        datDaily = Nothing
        tblTanks = Nothing
        datTanks = Nothing
        tblRunTicket = Nothing
        datRunTicket = Nothing
        tblLACT = Nothing
        datLACT = Nothing
        tblWaterHauls = Nothing
        datWaterHauls = Nothing
        tblWaterMeter = Nothing
        datWaterMeter = Nothing
        sMsg1 = ""
        sTankGauge = ""
        sTankStrap = ""
        sTicketList = ""
        sSalesDescriptions = ""
        sTicketDescription = ""
        datOilMeter = Nothing
        tblOilMeter = Nothing
        bCalcSales = False

        ' The equipment row says which equipment is present on the lease, and its EquipDat flags
        ' gate each section below.
        If bNoUI Then
            datEquip = prvGetEquipmentDataCollectedRowByLease(sPropertyNumber, dtmDate)
        Else
            datEquip = prvGetCurrentEquipmentDataCollectedRow()
        End If

        If Not datEquip Is Nothing Then

            ' An empty meter type counts as LACT, so only an explicit "OILMTR" selects the oil
            ' meter branch later.
            sOilMeterType = MNStr(datEquip("OilMeterType"))
            If sOilMeterType = "" Then
                sOilMeterType = "LACT"
            End If
            ' calc and validate is the main entry point for calc and validate.  in order to preserve the date
            ' I need to get the number and date of the current equip row I'm calculating.
            dtmEquipDate = datEquip._Date

            ' If no daily row is found, nothing is calculated or saved.
            If bNoUI Then
                datDaily = prvGetDailySummaryRowByLease(sPropertyNumber, dtmDate)
            Else
                datDaily = prvLoadDataForCalc(datEquip)
            End If
            If datDaily Is Nothing Then
                Return True ' return true so messages from a previous calc are not displayed
            End If

            ' Every later lookup and the previous-day stock date are taken from the daily row's
            ' date, not from the argument.
            dtmDate = datDaily._Date

            d("--- prvCalcAndValidate ---")
            d(sPropertyNumber & "|" & m_sLeaseName & "|" & dtmDate.ToString("MM/dd/yy"))
            d(Format(Now(), "hh:mm:ss"))

            ' Tank stock is summed over all tanks. Without tanks, stock is stored as 0 and all
            ' gauges are cleared.
            If MNBln(datEquip("EquipDatTanks")) Then
                'Calculate oil and water stock based on tanks.
                If bNoUI Then
                    tblTanks = prvGetEquipmentTankByLease(sPropertyNumber, dtmEquipDate)
                Else
                    tblTanks = m_dsWinPumperPal.EquipmentTank
                End If
                ' Tanks whose Type is "<None>" add no stock, and their gauge column is blanked in
                ' the Else branch.
                For Each datTanks In tblTanks.Rows
                    If datTanks.Type <> "<None>" Then
                        dTankOilStock = 0
                        dTankWaterStock = 0

                        ' The gauge column name comes from the tank number, so TankNo 3 reads
                        ' "TankGauge3". Appending "" turns a DBNull value into an empty string.
                        sTankGauge = datDaily("TankGauge" & datTanks.TankNo.ToString.Trim) & ""

                        ' A gauge that fails to parse flags the error, but the loop goes on so the
                        ' other tanks are still checked and displayed.
                        bIsValid = prvGetTankInches(sTankGauge, datTanks.TankNo, dInchesTop, dInchesBottom)
                        If Not bIsValid Then
                            bIsTankError = True
                        End If

                        ' A top gauge of zero gives no oil inches, but the bottom gauge is still
                        ' used for water stock.
                        If dInchesTop > 0 Then
                            If dInchesTop < dInchesBottom Then
                                Dim s1 As String
                                s1 = String.Format("Error: oil top gauge can not be less than the water bottom gauge on tank #{0}", datTanks.TankNo)
                                v("Tanks - " & s1)
                                bIsTankError = True
                            End If
                            ' Example: a top gauge of 60 in and a bottom gauge of 10 in give 50 in
                            ' of oil.
                            dOilInches = (dInchesTop - dInchesBottom)
                        Else
                            dOilInches = 0
                        End If

                        '**********************************************************
                        ' check for tank gauges exceeding the tank height
                        h = MNDbl(datTanks("Height")) * 12

                        ' h is the tank height converted from feet to inches, so 20 ft gives 240
                        ' in. A height of zero or a missing height skips both checks.
                        If h > 0 Then
                            If dInchesTop > h Then
                                Dim s1 As String
                                s1 = String.Format("Error: oil top gauge can not exceed tank height of {0:0.00} ft on tank #{1}", MNDbl(datTanks("Height")), datTanks.TankNo)
                                v("Tanks - " & s1)
                                bIsTankError = True
                            End If
                            If dInchesBottom > h Then
                                Dim s1 As String
                                s1 = String.Format("Error: water bottom gauge can not exceed tank height of {0:0.00} ft on tank #{1}", MNDbl(datTanks("Height")), datTanks.TankNo)
                                v("Tanks - " & s1)
                                bIsTankError = True
                            End If
                        End If
                        '**********************************************************


                        Select Case datTanks("CalcMethod")
                            ' CalcMethod picks the volume conversion. Methods not listed here
                            ' leave this tank's oil and water stock at 0.
                            Case "<None>"
                                'Do nothing

                            Case "WIDTH", "BBL/INCH"
                                ' WIDTH and BBL/INCH share one path, and the tank Type picks the
                                ' formula. Types other than VERTICAL and HORIZONTAL contribute 0.
                                Select Case datTanks.Type
                                    Case "VERTICAL"
                                        ' This is a linear conversion. With 1.67 bbl per inch, 50
                                        ' oil inches give 83.5 bbl of oil and a 10 in bottom gives
                                        ' 16.7 bbl of water.
                                        dTankOilStock = dOilInches * MNDbl(datTanks.BblPerInch)
                                        dTankWaterStock = dInchesBottom * MNDbl(datTanks.BblPerInch)

                                    Case "HORIZONTAL"
                                        ' The first call computes the total liquid volume at the
                                        ' top level (oil inches plus the bottom gauge) from the
                                        ' tank's Height and Width. The second call computes the
                                        ' water volume at the bottom level, and the oil stock is
                                        ' the difference.
                                        bIsValid = prvCalcHorizontalStock(dOilInches + dInchesBottom, _
                                                       MNDbl(datTanks("Height")), _
                                                       MNDbl(datTanks("Width")), _
                                                       dHorizontalStock)
                                        If Not bIsValid Then
                                            Dim s1 As String
                                            s1 = String.Format("Error: can not calculate oil stock for horizontal tank #{0}", datTanks.TankNo)
                                            v("Tanks - " & s1)
                                            bIsTankError = True
                                        End If
                                        bIsValid = prvCalcHorizontalStock( _
                                                      dInchesBottom, _
                                                      MNDbl(datTanks("Height")), _
                                                      MNDbl(datTanks("Width")), _
                                                      dTankWaterStock)
                                        If Not bIsValid Then
                                            Dim s1 As String
                                            s1 = String.Format("Error: can not calculate water stock for horizontal tank #{0}", datTanks.TankNo)
                                            v("Tanks - " & s1)
                                            bIsTankError = True
                                        End If
                                        ' If either call failed, the flag is already set, so this
                                        ' difference is never stored as stock.
                                        dTankOilStock = dHorizontalStock - dTankWaterStock
                                End Select

                            Case "STRAPPING"
                                ' A blank strap table flags an error and leaves this tank at zero
                                ' stock.
                                sTankStrap = MNStr(datTanks("TankStrap"))
                                If sTankStrap.Trim.Length = 0 Then
                                    Dim s1 As String
                                    s1 = String.Format("Strapping has not been entered for tank #{0}", datTanks.TankNo)
                                    v("Tanks - " & s1)
                                    bIsTankError = True
                                Else
                                    ' TankStockFromStrap fills in both the oil and the water stock
                                    ' through its ByRef arguments.
                                    Call TankStockFromStrap(sTankStrap, dOilInches, dTankOilStock, dInchesBottom, dTankWaterStock)
                                End If
                            Case Else
                        End Select

                        ' Per-tank figures are shown only in UI mode. The totals are collected in
                        ' both modes.
                        If Not bNoUI Then
                            prvDisplayTankStock(datTanks.TankNo, dTankOilStock, dTankWaterStock)
                        End If

                        ' Totals keep adding up even after an error, so the totals can feed the
                        ' previous-day check below.
                        dOilStockToday += dTankOilStock
                        dWaterStockToday += dTankWaterStock
                    Else
                        datDaily("TankGauge" & datTanks.TankNo.ToString.Trim) = ""
                    End If
                Next datTanks
                ' On any tank error, stock is stored as DBNull, so a partial total is never saved
                ' as a valid figure.
                If Not bIsTankError Then
                    datDaily("OilStock") = dOilStockToday
                    datDaily("WaterStock") = dWaterStockToday
                Else
                    datDaily("OilStock") = DBNull.Value
                    datDaily("WaterStock") = DBNull.Value
                End If

                ' If no stock is found for the previous day, its values stay 0. This is accepted
                ' only when today's total stock is also 0. For example, 0 today passes, while 85
                ' bbl today raises the error.
                bIsValid = prvGetTankStock(sPropertyNumber, DateAdd(DateInterval.Day, -1, dtmDate), dOilStockPreviousDay, dWaterStockPreviousDay)
                If Not bIsValid Then
                    If Not dOilStockToday + dWaterStockToday = 0 Then
                        v("Tanks - Error: No stock is available for the previous day. Can not calc production.  If there was no stock on the previous day enter 0 for the tank gauges to validate.")
                        bIsTankError = True
                    End If
                End If

            Else
                ' Without tanks, stock is forced to 0 and all twelve gauge columns are blanked.
                datDaily("OilStock") = 0
                datDaily("WaterStock") = 0
                For iCount = 1 To 12
                    datDaily("TankGauge" & iCount.ToString.Trim) = ""
                Next
            End If

            '************************************************************************
            'Equipment -- >Run Tickets
            If MNBln(datEquip("EquipDatRunTickets")) Then
                If bNoUI Then
                    tblRunTicket = prvGetDailyRunTicketByLease(sPropertyNumber, dtmDate)
                Else
                    tblRunTicket = m_dsWinPumperPal.DailyRunTicket
                End If
                ' Each ticket's Bbls is added to one bucket by type. Types not listed add to no
                ' total, but their description is still collected.
                For Each datRunTicket In tblRunTicket.Rows

                    sTicketType = MNStr(datRunTicket.TicketType)

                    Select Case sTicketType
                        Case "SA", "FTS", "LACTD"
                            dOilDisposition += MNDbl(datRunTicket("Bbls"))
                        Case "WD"
                            dWaterDrawoff += MNDbl(datRunTicket("Bbls"))
                        Case "OGD", "KKA", "SP", "SH", "MO", "TOF"
                            dOilAdjustment += MNDbl(datRunTicket("Bbls"))
                        Case "TLO"
                            dTLO += MNDbl(datRunTicket("Bbls"))
                        Case "TON"
                            dOilTransferOn += MNDbl(datRunTicket("Bbls"))
                        Case Else

                    End Select

                    sTicketDescription = MNStr(prvTicketDescription(sTicketType))
                    ' The description list is deduplicated by substring match and later passed to
                    ' wellhead validation. "OIL SALES" is left out when bSuppressOilSalesInfo is
                    ' set.
                    If InStr(sTicketList, sTicketDescription) <= 0 Then
                        If bSuppressOilSalesInfo And sTicketDescription = "OIL SALES" Then
                            'do nothing
                        Else
                            sTicketList &= " " & sTicketDescription
                        End If
                    End If
                Next datRunTicket

                ' In UI mode only the first row of each meter table is read. In bNoUI mode a
                ' single row is fetched by lease and date.
                Select Case sOilMeterType
                    Case "LACT"
                        'Calculate properties using a LACT meter.
                        If bNoUI Then
                            datLACT = prvGetDailyLACTRowByLease(sPropertyNumber, dtmDate)
                            If Not datLACT Is Nothing Then
                                dLACTBbls = MNDbl(datLACT("Bbls"))
                            End If
                        Else
                            tblLACT = m_dsWinPumperPal.DailyLACT
                            If tblLACT.Rows.Count > 0 Then
                                datLACT = tblLACT.Rows(0)
                                dLACTBbls = MNDbl(datLACT("Bbls"))
                            End If
                        End If

                    Case "OILMTR"

                        If bNoUI Then
                            datOilMeter = prvGetDailyOilMeterRowByLease(sPropertyNumber, dtmDate)
                            If Not datOilMeter Is Nothing Then
                                dOilMeterBbls = MNDbl(datOilMeter("Bbls"))
                            End If
                        Else
                            tblOilMeter = m_dsWinPumperPal.DailyOilMeter
                            If tblOilMeter.Rows.Count > 0 Then
                                datOilMeter = tblOilMeter.Rows(0)
                                dOilMeterBbls = MNDbl(datOilMeter("Bbls"))
                            End If
                        End If
                End Select

                ' Oil sales are the run-ticket dispositions plus the LACT barrels. Oil meter
                ' barrels enter only the production formula.
                dOilSales = dOilDisposition + dLACTBbls

                datDaily("OilSales") = dOilSales
                datDaily("WaterDrawoff") = dWaterDrawoff
                datDaily("OilAdjustment") = dOilAdjustment
                datDaily("OilTransferOn") = dOilTransferOn
                datDaily("TreatWithLeaseOil") = dTLO
            Else
                ' Without run tickets, these daily fields are reset to 0 so values from an earlier
                ' run do not remain.
                datDaily("OilSales") = 0
                datDaily("WaterDrawoff") = 0
                datDaily("OilAdjustment") = 0
                datDaily("OilTransferOn") = 0
                datDaily("TreatWithLeaseOil") = 0
            End If
            '*************************************************************************************

            'Equipment -- >Water Haul

            If MNBln(datEquip("EquipDatWaterHauls")) Then
                ' "WH" tickets count as water disposition, while "TKI" and "TFI" count as water
                ' transferred on. Other types are ignored.
                If bNoUI Then
                    tblWaterHauls = prvGetDailyWaterHaulsByLease(sPropertyNumber, dtmDate)
                Else
                    tblWaterHauls = m_dsWinPumperPal.DailyWaterHauls
                End If
                For Each datWaterHauls In tblWaterHauls.Rows
                    Select Case datWaterHauls.TicketType
                        Case "WH"
                            dWaterFromHauls += MNDbl(datWaterHauls("Bbls"))

                            '69666 - add 2 new ticket types
                        Case "TKI", "TFI"
                            dWaterTransferOn += MNDbl(datWaterHauls("Bbls"))
                        Case Else
                            'do nothing
                    End Select
                Next datWaterHauls
            End If

            '************************************************************************************
            'Equipment -- > Calibration -- >Water Meter
            'Calculate water prod.
            If MNBln(datEquip("EquipDatWaterMeter")) Or MNBln(datEquip("EquipDatWaterHauls")) Then
                ' The water meter check runs when either the water meter or water hauls are
                ' checked. A failure flags the error, but the meter barrels are still read.
                bIsValid = prvCalcAndValidateWaterMeter(datDaily, bNoUI)
                If Not bIsValid Then
                    bIsTankError = True
                End If

                If bNoUI Then
                    datWaterMeter = prvGetDailyWaterMeterRowByLease(sPropertyNumber, dtmDate)
                    If Not datWaterMeter Is Nothing Then
                        dBBLSDayWaterMeter = MNDbl(datWaterMeter("Bbls"))
                    End If
                Else
                    tblWaterMeter = m_dsWinPumperPal.DailyWaterMeter
                    If tblWaterMeter.Rows.Count > 0 Then
                        datWaterMeter = tblWaterMeter.Rows(0)
                        dBBLSDayWaterMeter = MNDbl(datWaterMeter("Bbls"))
                    End If
                End If
            End If

            ' Water disposition is the hauled barrels plus the metered barrels, and is stored
            ' whatever the equipment flags are.
            dWaterDisposition = dWaterFromHauls + dBBLSDayWaterMeter

            datDaily("WaterDisposition") = dWaterDisposition
            datDaily("WaterTransferOn") = dWaterTransferOn

            'Calculation Validation
            If bTreatWithLeaseOilDailyNegative Then
                ' When the flag is on, TLO is left out of the sum and serves instead as the
                ' tolerance below. Example: stock today 100, dispositions 50, previous stock 120
                ' and transfer-on 0 give 30 bo.
                dOilProduction = dOilStockToday + dOilDisposition + dWaterDrawoff + dOilAdjustment + _
                                 dLACTBbls + dOilMeterBbls - dOilStockPreviousDay - dOilTransferOn
            Else
                dOilProduction = dOilStockToday + dOilDisposition + dWaterDrawoff + dOilAdjustment + _
                                 dTLO + dLACTBbls + dOilMeterBbls - dOilStockPreviousDay - dOilTransferOn
            End If

            ' Example: stock today 20, hauls 15, meter 5, previous 30 and transfer-on 0 give 10
            ' bw.
            dWaterProduction = dWaterStockToday + dWaterFromHauls + dBBLSDayWaterMeter - dWaterStockPreviousDay - dWaterTransferOn
            ' Production is stored only when no error has been found up to this point. The
            ' negative-production checks below only set the flag and add messages.
            If Not bIsTankError Then
                datDaily("OilProduction") = dOilProduction
                datDaily("WaterProduction") = dWaterProduction
            Else
                datDaily("OilProduction") = DBNull.Value
                datDaily("WaterProduction") = DBNull.Value
            End If

            ' With TLO present, the allowed negative is TLO plus 0.15. For example, TLO 5 gives a
            ' limit of -5.15, so -4 passes and -6 fails. Otherwise the limit is -0.15. A passing
            ' run resets the label colour and tooltip so an earlier red state is cleared.
            If bTreatWithLeaseOilDailyNegative And dTLO > 0 Then
                '156069 - negative production more than TLO not allowed on daily if TLO is turned on.
                If dOilProduction < -0.15 - dTLO Then
                    sMsg1 = "Production - Calculated oil prod is {0:0.0} bo, negative prod greater than the 'Treat with Lease Oil' volume of {1:0.0} bo is not allowed, check to see if oil run or adjustment has been entered and the gauges are correct, if so an adjustment "
                    sMsg1 &= "must be entered on the 'Oil Run' tab. Enter comment to explain"
                    sMsg1 = String.Format(sMsg1, dOilProduction, dTLO)
                    v(sMsg1)
                    If Not bNoUI Then
                        lblOil.BackColor = Red
                        ToolTipController1.SetToolTip(lblOil, sMsg1)
                        ToolTipController1.SetToolTipIconType(lblOil, ToolTipIconType.Error)
                    End If
                    bIsTankError = True
                Else
                    If Not bNoUI Then
                        lblOil.BackColor = FromKnownColor(KnownColor.Control)
                        ToolTipController1.SetToolTip(lblOil, "")
                        ToolTipController1.SetToolTipIconType(lblOil, ToolTipIconType.None)
                    End If
                End If
            Else
                If dOilProduction < -0.15 Then
                    sMsg1 = "Production - Calculated oil prod is {0:0.0} bo, negative prod is not allowed, check to see if oil run has been entered and the gauges are correct, if so an adjustment such as drawoff "
                    sMsg1 &= "must be entered on the 'Oil Run' tab. Enter comment to explain"
                    sMsg1 = String.Format(sMsg1, dOilProduction)
                    v(sMsg1)
                    If Not bNoUI Then
                        lblOil.BackColor = Red
                        ToolTipController1.SetToolTip(lblOil, sMsg1)
                        ToolTipController1.SetToolTipIconType(lblOil, ToolTipIconType.Error)
                    End If
                    bIsTankError = True
                Else
                    If Not bNoUI Then
                        lblOil.BackColor = FromKnownColor(KnownColor.Control)
                        ToolTipController1.SetToolTip(lblOil, "")
                        ToolTipController1.SetToolTipIconType(lblOil, ToolTipIconType.None)
                    End If
                End If
            End If

            ' Water uses the same -0.15 tolerance, so -0.1 bw passes and -0.2 bw is an error.
            If dWaterProduction < -0.15 Then
                sMsg1 = "Production - Calculated water prod is {0:0.0} bw, negative prod is not allowed, check to see if a water haul has been entered and gauges are correct, if so an adjustment "
                sMsg1 &= "must be entered on the 'Water Haul' tab. Enter comment to explain"
                sMsg1 = String.Format(sMsg1, dWaterProduction)
                v(sMsg1)
                If Not bNoUI Then
                    lblWater.BackColor = Red
                    ToolTipController1.SetToolTip(lblWater, sMsg1)
                    ToolTipController1.SetToolTipIconType(lblWater, ToolTipIconType.Error)
                End If
                bIsTankError = True
            Else
                If Not bNoUI Then
                    lblWater.BackColor = FromKnownColor(KnownColor.Control)
                    ToolTipController1.SetToolTip(lblWater, "")
                    ToolTipController1.SetToolTipIconType(lblWater, ToolTipIconType.None)
                End If
            End If

            '************************************************************************************
            'Equipment -- >Calibration -- >Plunger
            If MNBln(datEquip("EquipDatPlunger")) Then
                ' This call also fills sSalesDescriptions, which wellhead validation uses. A zero
                ' or negative total stores DBNull instead of a time.
                dTotalPlungerSalesTime = prvGetDailyPlungerSalesTimeByLease(sPropertyNumber, dtmDate, sSalesDescriptions)
                If dTotalPlungerSalesTime > 0 Then
                    datDaily("SalesTime") = dTotalPlungerSalesTime
                Else
                    datDaily("SalesTime") = DBNull.Value
                End If
            Else
                datDaily("SalesTime") = DBNull.Value
            End If

            '************************************************************************************
            'Equipment -- >Calibration--> Gas Meter
            If MNBln(datEquip("EquipDatGasMeter")) Then
                ' bCalcSales is passed to the gas meter step and then to the well test step, in
                ' that order. Without a gas meter, gas production is stored as 0.
                bIsValid = prvCalcAndValidateGasMeter(datDaily, bNoUI, dtmEquipDate, bCalcSales)
                If Not bIsValid Then
                    bIsTankError = True
                End If
            Else
                datDaily("GasProduction") = 0
            End If

            '************************************************************************************
            'Equipment -- >Wellhead
            If MNBln(datEquip("EquipDatWellhead")) Then
                ' Wellhead validation uses the ticket list and sales descriptions gathered above,
                ' so it must run after the run-ticket and plunger sections.
                bIsValid = prvValidateWellHead(datDaily, bNoUI, sTicketList, sSalesDescriptions)
                If Not bIsValid Then
                    bIsTankError = True
                End If
            Else
                ' A gas meter, water meter or tanks without Wellhead checked is an error.
                If MNBln(datEquip("EquipDatGasMeter")) Or MNBln(datEquip("EquipDatWaterMeter")) Or MNBln(datEquip("EquipDatTanks")) Then
                    sMsg1 = "Wellhead - Wellhead must be checked on equipment tab for a gas meter, tanks, or water meter."
                    v(sMsg1)
                    bIsTankError = True
                End If
            End If

            '************************************************************************************
            'Equipment -- >Compressor
            If MNBln(datEquip("EquipDatCompressor")) Then
            End If

            '************************************************************************************
            'Equipment -- >Dehy
            If MNBln(datEquip("EquipDatDehydrator")) Then
                'Not supported
            End If

            '************************************************************************************
            'Equipment -- >Calibration -- >Well Test
            If MNBln(datEquip("EquipDatWellTest")) Then
                ' This runs after the gas meter step so that it receives the bCalcSales value from
                ' that step.
                bIsValid = prvCalcAndValidateWelltestAndStatus( _
                                 sPropertyNumber, dtmDate, datEquip, datDaily, bCalcSales)
                If Not bIsValid Then
                    bIsTankError = True
                End If
            End If

            '************************************************************************************
            'Equipment -- >Status
            If MNBln(datEquip("EquipDatStatus")) Then
                ' Status and Wellhead are mutually exclusive on the equipment tab, so having both
                ' checked is an error.
                If MNBln(datEquip("EquipDatWellhead")) Then
                    'One or the other must be checked, not both.
                    sMsg1 = "Status - Both Wellhead and Status can not be checked on equipment tab."
                    v(sMsg1)
                    bIsTankError = True
                End If
            End If

            '************************************************************************************
            'Equipment - Other
            'Only a comment. No calc or validation required.
            If MNBln(datEquip("EquipDatOther")) Then
            End If

            ' "O" marks a clean run. "E" stores the messages gathered during this run, which are
            ' also returned in sMsg.
            If Not bIsTankError Then
                datDaily("ProcessingStatus") = "O"
                sMsg = ""
            Else
                datDaily("ProcessingStatus") = "E"
                sMsg = sValidationMsgs
            End If

            ' The stored message is cut to its first 255 characters, while sMsg keeps the full
            ' text.
            datDaily("ProcessingMessage") = Strings.Left(sMsg, 255)

        Else
            ' With no equipment row, the daily row is still loaded and marked "NE", and its
            ' Comments are overwritten.
            If bNoUI Then
                datDaily = prvGetDailySummaryRowByLease(sPropertyNumber, dtmDate)
            Else
                datDaily = prvLoadDataForCalc(datEquip)
            End If
            If datDaily Is Nothing Then
                Return True ' return true so messages from a previous calc are not displayed
            End If
            datDaily("ProcessingStatus") = "NE"
            sMsg = "No Equipment"
            datDaily("ProcessingMessage") = sMsg
            datDaily("Comments") = "No Equipment|"
        End If

        ' In bNoUI mode only this row is saved. In UI mode the form's whole daily summary is
        ' saved.
        If bNoUI Then
            Call prvSaveDailyRow(datDaily)
        Else
            Call prvSaveDailySummary()
        End If
        ' In UI mode the message is shown even when it is empty.
        If Not bNoUI Then
            Call prvShowCalcAndValidationMessage(sMsg)
        End If

        ' These values feed the repeat-call guard at the top. The date recorded is the form's
        ' m_dtmDate, not the calculated dtmDate.
        dtmLastCalcTime = Now()
        dtmLastCalcDate = m_dtmDate
        sLastCalcPropertyNumber = sPropertyNumber

        ' The flag decides the result, so the "NE" path returns True.
        If bIsTankError Then
            Return False
        End If

        Return True
    End Function

End Class
