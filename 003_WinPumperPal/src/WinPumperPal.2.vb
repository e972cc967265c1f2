' Validates one day's gas-meter readings on a daily production row, works out the day's gas
' production and writes it back to that row. The one function first checks the readings that each
' configured meter type needs against fixed ranges. Only if none of those checks fail does it
' compute meter rates, either from the equipment row and daily values through GasMeterCalculator
' or, when the gas meter tab is active, through the form's own calculation routines and controls.
' Meters 2 and 3 are then added to or subtracted from the primary rate, and their volumes are
' routed into injection, buyback, fuel, flare or check-meter columns. Final range checks on the
' stored rates decide the Boolean result, and each error is reported through prvErrMsg.
Imports DevExpress.XtraEditors
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal.Calculation.WinPumperPal.Calculation
Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The function name is used as an error flag: each failed check sets it to True, and the end
    ''' of the function inverts it, so callers get True only when every check passed. drDaily is
    ''' written in place. bCheckMeter is set to True, and never reset, when meter 2 or 3 is
    ''' configured as a check meter.
    ''' </summary>
    Public Function prvCalcAndValidateGasMeter(ByRef drDaily As DSWinPumperPal.DailyRow, ByVal bNoUI As Boolean, ByVal dtmEquipDate As Date, ByRef bCheckMeter As Boolean) As Boolean
        Dim bTempGas As Boolean
        Dim bNeedMoreThanOneGasMeter As Boolean
        Dim sGasMeterType As String
        Dim sGasMeter2Type As String
        Dim sGasMeter3Type As String
        Dim sGasMeter2Calc As String = ""
        Dim sGasMeter2Use As String = ""
        Dim sGasMeter3Calc As String = ""
        Dim sGasMeter3Use As String = ""
        Dim bTempGasMeterSubtrac As Boolean = False
        Dim dblGasMeterMcfVol1, dblGasMeterMcfVol2, dblGasMeterMcfVol3 As Double
        Dim dblGasProductionMcf As Double
        Dim rowEquipmentGasMeter As DSWinPumperPal.EquipmentGasMeterRow = Nothing

        prvDebugMessage("PropertyNumber=" & drDaily.PropertyNumber & "|Date=" & drDaily._Date)
        prvDebugMessage("prvCalcAndValidateGasMeter")

        ' CalcGas decides whether rates are computed at all, and whether the differential readings
        ' are required.
        bTempGas = Util.MNBln(drDaily("CalcGas"))

        ' The equipment row is looked up for this lease as of dtmEquipDate. Its meter types, uses
        ' and calc modes drive every branch below.
        rowEquipmentGasMeter = prvGetEquipmentGasMeterByLease(drDaily.PropertyNumber, dtmEquipDate)

        sGasMeterType = Util.MNStr(rowEquipmentGasMeter("GasMeterType"))
        sGasMeter2Type = Util.MNStr(rowEquipmentGasMeter("GasMeter2Type"))
        sGasMeter3Type = Util.MNStr(rowEquipmentGasMeter("GasMeter3Type"))
        sGasMeter2Use = Util.MNStr(rowEquipmentGasMeter("GasMeter2Use"))
        sGasMeter3Use = Util.MNStr(rowEquipmentGasMeter("GasMeter3Use"))

        prvDebugMessage(sGasMeterType & "|" & sGasMeter2Type & "|" & sGasMeter3Type)
        ' A secondary meter counts as configured only when its type is neither empty nor "<None>".
        ' Either meter 2 or meter 3 being configured turns on all of the multi-meter logic.
        bNeedMoreThanOneGasMeter = (sGasMeter2Type <> "" And sGasMeter2Type <> "<None>")
        bNeedMoreThanOneGasMeter = bNeedMoreThanOneGasMeter Or (sGasMeter3Type <> "" And sGasMeter3Type <> "<None>")
        If bNeedMoreThanOneGasMeter Then
            ' Calc modes (ADD or SUBTRACT) are read only when a secondary meter exists. Otherwise
            ' they stay empty and nothing is combined later.
            sGasMeter2Calc = Util.MNStr(rowEquipmentGasMeter("GasMeter2Calc"))
            sGasMeter3Calc = Util.MNStr(rowEquipmentGasMeter("GasMeter3Calc"))
        End If

        ' Square-root charts need static roots in the range 0 to 10 whether or not gas is
        ' calculated. The check does not return early, so every error is reported in one pass.
        If sGasMeterType = "SQ ROOT" Then
            If IsNumeric(drDaily("GasStaticRoots")) = False Then
                prvErrMsg("Gas Meter - Gas Static Roots is required")
                prvCalcAndValidateGasMeter = True
            ElseIf Util.MNDbl(drDaily("GasStaticRoots")) < 0 Or Util.MNDbl(drDaily("GasStaticRoots")) > 10 Then
                prvErrMsg("Gas Meter - Gas Static Roots must be between 0 and 10")
                prvCalcAndValidateGasMeter = True
            End If
        End If

        ' Differential roots are needed only when the rate will actually be calculated.
        If sGasMeterType = "SQ ROOT" And bTempGas Then
            If IsNumeric(drDaily("GasDifferentialRoots")) = False Then
                prvErrMsg("Gas Meter - Differential Roots is required")
                prvCalcAndValidateGasMeter = True
            ElseIf Util.MNDbl(drDaily("GasDifferentialRoots")) < 0 Or Util.MNDbl(drDaily("GasDifferentialRoots")) > 10 Then
                prvErrMsg("Gas Meter - Differential Roots must be between 0 and 10")
                prvCalcAndValidateGasMeter = True
            End If
        End If

        ' Line pressure applies to three primary chart types, including electronic and
        ' displacement meters, with a range of 0 to 2000.
        If sGasMeterType = "LINEAR" Or sGasMeterType = "ELECT" Or sGasMeterType = "DISPLAC" Then
            If IsNumeric(drDaily("LinePressure")) = False Then
                prvErrMsg("Gas Meter - Line Pressure is required")
                prvCalcAndValidateGasMeter = True
            ElseIf drDaily("LinePressure") < 0 Or drDaily("LinePressure") > 2000 Then
                prvErrMsg("Gas Meter - Line Pressure or Static must be between 0 and 2000")
                prvCalcAndValidateGasMeter = True
            End If
        End If

        If sGasMeterType = "LINEAR" And bTempGas Then
            If IsNumeric(drDaily("GasDifferential")) = False Then
                prvErrMsg("Gas Meter - Differential is required")
                prvCalcAndValidateGasMeter = True
            ElseIf drDaily("GasDifferential") < 0 Or drDaily("GasDifferential") > 200 Then
                prvErrMsg("Gas Meter - Differential must be between 0 and 200")
                prvCalcAndValidateGasMeter = True
            End If
        End If

        ' Temperature is optional. It is range-checked (0 to 300) only when a numeric value is
        ' present, so a blank temperature never raises an error here.
        If IsNumeric(drDaily("GasTemperature")) Then
            If (drDaily("GasTemperature") < 0 Or drDaily("GasTemperature") > 300) Then
                prvErrMsg("Gas Meter - Gas Temperature must be between 0 and 300")
                prvCalcAndValidateGasMeter = True
            End If
        End If

        If bNeedMoreThanOneGasMeter Then
            ' A meter used for buyback skips all reading checks. Its volume is still routed to
            ' GasBuyBack later.
            If sGasMeter2Use <> "BUYBACK" Then
                Select Case sGasMeter2Type
                    Case "LINEAR", "ELECT"
                        If Not IsNumeric(drDaily("GasLinePressure2")) Then
                            prvErrMsg("Gas Meter 2 - Line Pressure is required")
                            prvCalcAndValidateGasMeter = True
                        ElseIf drDaily("GasLinePressure2") < 0 Or drDaily("GasLinePressure2") > 2000 Then
                            prvErrMsg("Gas Meter 2 - Line Pressure or Static must be between 0 and 2000")
                            prvCalcAndValidateGasMeter = True
                        End If
                End Select
                Select Case sGasMeter2Type
                    Case "LINEAR"
                        If Not IsNumeric(drDaily("GasDifferential2")) Then
                            prvErrMsg("Gas Meter 2 - Differential is required")
                            prvCalcAndValidateGasMeter = True
                        ElseIf drDaily("GasDifferential2") < 0 Or drDaily("GasDifferential2") > 200 Then
                            prvErrMsg("Gas Meter 2 - Differential must be between 0 and 200")
                            prvCalcAndValidateGasMeter = True
                        End If
                    ' Electronic secondary meters need line pressure but no differential, so this
                    ' case does nothing.
                    Case "ELECT"
                End Select
            End If

            If sGasMeter3Use <> "BUYBACK" Then
                Select Case sGasMeter3Type
                    Case "LINEAR", "ELECT"
                        If Not IsNumeric(drDaily("GasLinePressure3")) Then
                            prvErrMsg("Gas Meter 3 - Line Pressure is required")
                            prvCalcAndValidateGasMeter = True
                        ElseIf drDaily("GasLinePressure3") < 0 Or drDaily("GasLinePressure3") > 2000 Then
                            prvErrMsg("Gas Meter 3 - Line Pressure or Static must be between 0 and 2000")
                            prvCalcAndValidateGasMeter = True
                        End If
                End Select
                Select Case sGasMeter3Type
                    Case "LINEAR"
                        If Not IsNumeric(drDaily("GasDifferential3")) Then
                            prvErrMsg("Gas Meter 3 - Differential is required")
                            prvCalcAndValidateGasMeter = True
                        ElseIf drDaily("GasDifferential3") < 0 Or drDaily("GasDifferential3") > 200 Then
                            prvErrMsg("Gas Meter 3 - Differential must be between 0 and 200")
                            prvCalcAndValidateGasMeter = True
                        End If
                    Case "ELECT"
                End Select
            End If
        End If

        ' Calculation runs only when no validation error has been raised so far. Otherwise the
        ' stored rates are left untouched and only a message is shown.
        If prvCalcAndValidateGasMeter = False Then
            ' The equipment-driven path is used when there is no UI, or when the daily gas meter
            ' tab is not the selected one. Otherwise the tab's controls hold the live values.
            If bNoUI Or (m_bIsDailyGasMeterSelected = False) Then
                'if we are calculating form scheduler or our tab is not the active tab then take values from equipment and do the calculations for gas
                'copy some equipment values using mfd page controls
                drDaily("GasChartType") = Util.MNStr(rowEquipmentGasMeter("GasMeterType"))
                drDaily("GasCoefficient") = Util.MNSng(rowEquipmentGasMeter("GasCoefficient"))
                drDaily("GasPlateSize") = Util.MNSng(rowEquipmentGasMeter("GasPlateSize"))
                Select Case rowEquipmentGasMeter.GasMeterType
                    Case "LINEAR"

                        Dim dblPatmadd, dblTemperature, dblCoefficient, dblLinePressure, dblSalesTime, dblHours2, dblDifferential As Double
                        dblPatmadd = Util.MNDbl(rowEquipmentGasMeter("PatmAdd"))
                        ' Hours are taken as 24 minus HoursProduced. For example, 20 hours
                        ' produced gives 4.
                        dblHours2 = 24 - Util.MNDbl(drDaily("HoursProduced"))
                        dblSalesTime = Util.MNDbl(drDaily("SalesTime"))
                        dblCoefficient = Util.MNDbl(rowEquipmentGasMeter("GasCoefficient"))
                        dblLinePressure = Util.MNDbl(drDaily("LinePressure"))
                        dblDifferential = Util.MNDbl(drDaily("GasDifferential"))
                        dblTemperature = Util.MNDbl(drDaily("GasTemperature"))

                        ' GasMeter1Rate is overwritten only when CalcGas is set. Otherwise the
                        ' rate already in the row is kept and read back on the next line.
                        If bTempGas Then
                            Dim Calculator = New GasMeterCalculator(dblCoefficient, dblPatmadd, dblSalesTime, dblHours2)
                            drDaily.GasMeter1Rate = CDbl(Calculator.Calculate(EChartType.Linear, CDec(dblLinePressure), CDec(dblDifferential), CDec(dblTemperature), 0, 0))
                        End If
                        ' dblGasMeterMcfVol1 is filled only in this LINEAR case. It feeds only the
                        ' debug message, not the production total.
                        dblGasMeterMcfVol1 = Util.MNDbl(drDaily("GasMeter1Rate"))
                    Case "SQ ROOT"
                        Dim dblPatmAdd, dblHours1, dblSalesTime, dblCoefficient, dblStaticRoots, dblDifferentialRoots, dblTemperature As Double
                        dblPatmAdd = Util.MNDbl(rowEquipmentGasMeter("PatmAdd"))
                        dblHours1 = 24 - Util.MNDbl(drDaily("HoursProduced"))
                        dblSalesTime = Util.MNDbl(drDaily("SalesTime"))
                        dblCoefficient = Util.MNDbl(rowEquipmentGasMeter("GasCoefficient"))
                        dblStaticRoots = Util.MNDbl(drDaily("GasStaticRoots"))
                        dblDifferentialRoots = Util.MNDbl(drDaily("GasDifferentialRoots"))
                        dblTemperature = Util.MNDbl(drDaily("GasTemperature"))

                        If bTempGas Then
                            Dim calculator = New GasMeterCalculator(dblCoefficient, dblPatmAdd, dblSalesTime, dblHours1)
                            ' Unlike the LINEAR case, no volume variable is read back here. The
                            ' rate is picked up later from GasMeter1Rate.
                            drDaily.GasMeter1Rate = CDbl(calculator.Calculate(EChartType.SqRoot, CDec(dblStaticRoots), CDec(dblDifferentialRoots), CDec(dblTemperature), 0, 0))
                        End If
                    Case "DISPLAC"
                        Dim dblDisplacFactor, dblGasCum, dblPriorGasCum As Double

                        dblDisplacFactor = Util.MNDbl(rowEquipmentGasMeter("GasCoefficient"))
                        dblGasCum = Util.MNDbl(drDaily("GasCum"))
                        ' A prior cumulative of -1 is treated as "no earlier reading". In that
                        ' case no rate is computed and GasMeter1Rate keeps whatever it held.
                        dblPriorGasCum = prvGetPriorGasCumFromDailyByLease(drDaily.PropertyNumber, drDaily._Date)

                        If bTempGas Then
                            If dblPriorGasCum = -1 Then
                            Else
                                Dim calculator = New GasMeterCalculator(dblDisplacFactor, 0, 0, 0)
                                ' Displacement uses the coefficient as its factor and passes only
                                ' the current and prior cumulative readings. The pressure,
                                ' differential and temperature arguments are 0.
                                drDaily.GasMeter1Rate = CDbl(calculator.Calculate(EChartType.Displac, 0, 0, 0, CDec(dblGasCum), CDec(dblPriorGasCum)))
                            End If
                        End If
                    ' Electronic meters compute nothing here. Their rate comes from GasProduction
                    ' further down.
                    Case "ELECT"
                End Select

                If bNeedMoreThanOneGasMeter Then
                    Select Case sGasMeter2Type
                        Case "LINEAR"
                            Dim dblCoefficient, dblDifferential, dblLinePressure As Double
                            Dim dblHours2 As Double

                            ' A secondary rate is computed only for a LINEAR meter with a
                            ' coefficient above 0, and only when the primary meter is also LINEAR.
                            ' In any other case the row's existing GasMeter2Rate stays as it is.
                            dblCoefficient = Util.cDbl2(rowEquipmentGasMeter("GasMeter2Coefficient"))
                            dblHours2 = 0
                            dblLinePressure = Util.MNDbl(drDaily("GasLinePressure2"))
                            dblDifferential = Util.MNDbl(drDaily("GasDifferential2"))

                            If dblCoefficient > 0 Then
                                Dim calculator = New GasMeterCalculator(dblCoefficient, 0, 0, 0)
                                Select Case sGasMeterType
                                    Case "LINEAR"
                                        ' When either secondary reading is missing, the rate is
                                        ' cleared to DBNull rather than computed from partial
                                        ' data. The later rate check then reports it as required.
                                        If Util.IsNothing2(drDaily("GasLinePressure2")) = False And Util.IsNothing2(drDaily("GasDifferential2")) = False Then
                                            ' The temperature slot is given dblHours2, which is
                                            ' fixed at 0 here.
                                            drDaily("GasMeter2Rate") = calculator.Calculate(EChartType.Linear, CDec(dblLinePressure), CDec(dblDifferential), CDec(dblHours2), 0, 0)
                                        Else
                                            drDaily("GasMeter2Rate") = System.DBNull.Value
                                        End If
                                End Select
                            End If
                    End Select

                    Select Case sGasMeter3Type
                        Case "LINEAR"
                            Dim dblCoefficient, dblDifferential, dblLinePressure As Double
                            Dim dblHours2 As Double

                            ' Meter 3 follows the same rules as meter 2, using its own coefficient
                            ' and readings.
                            dblCoefficient = Util.cDbl2(rowEquipmentGasMeter("GasMeter3Coefficient"))
                            dblHours2 = 0
                            dblLinePressure = Util.MNDbl(drDaily("GasLinePressure3"))
                            dblDifferential = Util.MNDbl(drDaily("GasDifferential3"))

                            If dblCoefficient > 0 Then
                                Dim calculator = New GasMeterCalculator(dblCoefficient, 0, 0, 0)
                                Select Case sGasMeterType
                                    Case "LINEAR"
                                        If Util.IsNothing2(drDaily("GasLinePressure3")) = False And Util.IsNothing2(drDaily("GasDifferential3")) = False Then
                                            drDaily("GasMeter3Rate") = calculator.Calculate(EChartType.Linear, CDec(dblLinePressure), CDec(dblDifferential), CDec(dblHours2), 0, 0)
                                        Else
                                            drDaily("GasMeter3Rate") = System.DBNull.Value
                                        End If
                                End Select
                            End If
                    End Select
                    ' Secondary volumes are always read back from the row, whether or not they
                    ' were just recomputed.
                    dblGasMeterMcfVol2 = Util.MNDbl(drDaily("GasMeter2Rate"))
                    dblGasMeterMcfVol3 = Util.MNDbl(drDaily("GasMeter3Rate"))
                End If
            Else
                'calculate gas production
                prvDebugMessage("calculate gas prod with user interface")
                ' In the UI path, the chart type shown on the tab selects which form routine
                ' recalculates the primary meter. ELECT again does nothing.
                Select Case m_lblDailyGasMeterChartType.Text
                    Case "LINEAR", "SQ ROOT"
                        prvCalculateLinearAndSqRoot()
                    Case "DISPLAC"
                        prvCalculateDisplac()
                    Case "ELECT"
                End Select

                If bNeedMoreThanOneGasMeter Then
                    Select Case sGasMeter2Type
                        Case "LINEAR"
                            ' The shared routine is told which secondary meter (2 or 3) to
                            ' recalculate.
                            prvCalculateLinearAndSqRoot2(2)
                    End Select
                    Select Case sGasMeter3Type
                        Case "LINEAR"
                            prvCalculateLinearAndSqRoot2(3)
                    End Select
                    ' Secondary volumes come from the tab's text boxes here, not from the row.
                    dblGasMeterMcfVol2 = Util.cDbl2(txtGasMeter2Rate.Text)
                    dblGasMeterMcfVol3 = Util.cDbl2(txtGasMeter3Rate.Text)
                End If
            End If

            If bNoUI Or (m_bIsDailyGasMeterSelected = False) Then
                'copy values to check rate field if meter is an electronic meter
                If IsDBNull(drDaily("GasProduction")) = False And IsDBNull(drDaily("GasMeter1Rate")) = True And sGasMeterType = "ELECT" Then drDaily("GasMeter1Rate") = drDaily("GasProduction")
                dblGasProductionMcf = Util.MNDbl(drDaily("GasMeter1Rate"))
            Else
                ' With the tab active, the base production is the flow value currently in the
                ' tab's control.
                dblGasProductionMcf = Util.MNDbl(m_txtDailyGasMeterMcfdFlow.EditValue)
            End If
            If bNeedMoreThanOneGasMeter Then
                ' Secondary meters adjust the total by their calc mode. For example, a base of 100
                ' with meter 2 on SUBTRACT at 30 gives 70. Any other mode leaves the total
                ' unchanged.
                Select Case sGasMeter2Calc
                    Case "ADD"
                        dblGasProductionMcf += dblGasMeterMcfVol2
                    Case "SUBTRACT"
                        dblGasProductionMcf -= dblGasMeterMcfVol2
                        ' Recording that a subtraction happened lets a negative total pass the
                        ' range check below. For example, 100 minus 150 gives -50, which is
                        ' accepted.
                        bTempGasMeterSubtrac = True
                End Select
                ' The use routes the volume to its own column independently of the calc mode, so a
                ' meter can both adjust production and fill, for example, FuelGas.
                Select Case sGasMeter2Use
                    Case "GASINJ"
                        drDaily("GasInjection") = dblGasMeterMcfVol2
                    Case "BUYBACK"
                        drDaily("GasBuyBack") = dblGasMeterMcfVol2
                    Case "FUEL"
                        drDaily("FuelGas") = dblGasMeterMcfVol2
                    Case "FLARE"
                        drDaily("GasFlare") = dblGasMeterMcfVol2
                    Case "CHECK"
                        drDaily("CheckMeterGasProduction") = dblGasMeterMcfVol2
                        ' A check-meter use is reported to the caller through the ByRef flag.
                        bCheckMeter = True
                End Select
                Select Case sGasMeter3Calc
                    Case "ADD"
                        dblGasProductionMcf += dblGasMeterMcfVol3
                    Case "SUBTRACT"
                        dblGasProductionMcf -= dblGasMeterMcfVol3
                        bTempGasMeterSubtrac = True
                End Select
                ' If meters 2 and 3 share a use, meter 3 runs second and its volume overwrites
                ' meter 2's value in that column.
                Select Case sGasMeter3Use
                    Case "GASINJ"
                        drDaily("GasInjection") = dblGasMeterMcfVol3
                    Case "BUYBACK"
                        drDaily("GasBuyBack") = dblGasMeterMcfVol3
                    Case "FUEL"
                        drDaily("FuelGas") = dblGasMeterMcfVol3
                    Case "FLARE"
                        drDaily("GasFlare") = dblGasMeterMcfVol3
                    Case "CHECK"
                        drDaily("CheckMeterGasProduction") = dblGasMeterMcfVol3
                        bCheckMeter = True
                End Select
                ' Columns that neither secondary meter is configured for are cleared, so values
                ' from an earlier configuration or run do not stay in the row.
                If sGasMeter2Use <> "GASINJ" And sGasMeter3Use <> "GASINJ" Then drDaily("GasInjection") = DBNull.Value
                If sGasMeter2Use <> "BUYBACK" And sGasMeter3Use <> "BUYBACK" Then drDaily("GasBuyBack") = DBNull.Value
                If sGasMeter2Use <> "FUEL" And sGasMeter3Use <> "FUEL" Then drDaily("FuelGas") = DBNull.Value
                If sGasMeter2Use <> "FLARE" And sGasMeter3Use <> "FLARE" Then drDaily("GasFlare") = DBNull.Value
                If sGasMeter2Use <> "CHECK" And sGasMeter3Use <> "CHECK" Then drDaily("CheckMeterGasProduction") = DBNull.Value
            End If

            prvDebugMessage(dblGasProductionMcf.ToString & "|" & dblGasMeterMcfVol1.ToString & "|" & CStr(dblGasMeterMcfVol2) & "|" & dblGasMeterMcfVol3)
            ' The combined total replaces GasProduction, including a negative total when a meter
            ' subtracts.
            drDaily("GasProduction") = dblGasProductionMcf
        Else
            ' No flag is set here because a validation error already set it.
            prvErrMsg("Gas Meter - Mcfd can not be calculated until errors are corrected")
        End If

        ' This check runs even when calculation was skipped, so it then validates whatever
        ' GasProduction already held.
        If Not (IsNumeric(drDaily("GasProduction"))) Then
            prvErrMsg("Gas Meter - Mcfd gas rate is required for gas meter")
            prvCalcAndValidateGasMeter = True
        Else
            ' The range is 0 to 200000. A negative rate is an error only when no secondary meter
            ' subtracted. Values inside the range fall to the empty Case Else.
            Select Case drDaily("GasProduction")
                Case Is < 0
                    'Scheduler need to be able to change the gas flow by setting it to negative numbers (IF NEGATIVE, YOU SHOULD SUBTRACT FROM DEFERRED ACCOUNT)
                    If bTempGasMeterSubtrac <> True Then
                        prvErrMsg("Gas Meter - Mcfd gas rate cannot be less than 0")
                        prvCalcAndValidateGasMeter = True
                    End If
                Case Is > 200000
                    prvErrMsg("Gas Meter - Mcfd gas rate cannot be greater than 200000")
                    prvCalcAndValidateGasMeter = True
                Case Else
            End Select
        End If

        ' Secondary rates are range-checked (0 to 200000) only for LINEAR and ELECT meters not
        ' used for buyback. A rate cleared to DBNull above fails the "required" check.
        If bNeedMoreThanOneGasMeter Then
            If sGasMeter2Use <> "BUYBACK" Then
                Select Case sGasMeter2Type
                    Case "LINEAR", "ELECT"
                        If Not (IsNumeric(drDaily("GasMeter2Rate"))) Then
                            prvErrMsg("Gas Meter 2 - Mcfd gas rate is required for gas meter")
                            prvCalcAndValidateGasMeter = True
                        ElseIf drDaily("GasMeter2Rate") < 0 Or drDaily("GasMeter2Rate") > 200000 Then
                            prvErrMsg("Gas Meter 2 - Mcfd gas rate must be between 0 and 200000")
                            prvCalcAndValidateGasMeter = True
                        End If
                End Select
            End If

            If sGasMeter3Use <> "BUYBACK" Then
                Select Case sGasMeter3Type
                    Case "LINEAR", "ELECT"
                        If Not (IsNumeric(drDaily("GasMeter3Rate"))) Then
                            prvErrMsg("Gas Meter 3 - Mcfd gas rate is required for gas meter")
                            prvCalcAndValidateGasMeter = True
                        ElseIf drDaily("GasMeter3Rate") < 0 Or drDaily("GasMeter3Rate") > 200000 Then
                            prvErrMsg("Gas Meter 3 - Mcfd gas rate must be between 0 and 200000")
                            prvCalcAndValidateGasMeter = True
                        End If
                End Select
            End If
        End If

        ' The accumulated error flag is inverted into the result: no errors returns True.
        If prvCalcAndValidateGasMeter = True Then
            Return False
        Else
            Return True
        End If
    End Function
End Class
'********************************  END WINPUMPERPAL CLASS  ********************************
