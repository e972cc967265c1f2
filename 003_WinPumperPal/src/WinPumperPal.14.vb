' Copies a well's previous daily record into a newly created one, so routine readings need not be
' re-entered, and blanks the per-day volumes that must be measured fresh. The single method reads
' each value from one row and writes it to the other. Three flags held elsewhere in the class
' (bCalcDisplacPrev, bCalcDisplacAvg and bAutofillComments) decide how the gas figures and
' comments carry over. Producing method and status are copied before anything else because the
' later branches read them from the new row.
Option Explicit On
Imports System
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.Data.SqlTypes
Imports System.Math
Imports System.Globalization.CultureInfo
Imports System.Data.SqlClient
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal_dataAccessPkg.DSWinPumperPal
Imports WinPumperPal_DataAccessPkg.Business
Imports DevExpress.XtraRichEdit

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form


#Region "Autofill Daily"
    ''' <summary>
    ''' Overwrites fields of rowNewDaily in place and returns nothing; any field not assigned here,
    ''' such as DSPM and DSPH, keeps whatever value the new row already had.
    ''' </summary>
    Public Sub prvAutofillDaily(ByVal rowPreviousDaily As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyRow, ByVal rowNewDaily As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyRow)
        d("prvAutofillDaily")

        ' *** Set variable values from previous Daily ***
        rowNewDaily("ProducingMethod") = rowPreviousDaily("ProducingMethod")
        ' The branch tests the value just copied, so it follows the previous day's method. For
        ' example, "PLUNGER" with bCalcDisplacPrev set leaves GasProduction and GasMeter1Rate as
        ' DBNull.
        Select Case Util.MNStr(rowNewDaily("ProducingMethod"))
            Case "PLUNGER", "PLUNGERDS", "PLUNGERGLA", "INTERMIT"
                ' If intermit or plunger, no gas is produced
                If bCalcDisplacPrev Then
                    rowNewDaily("GasProduction") = DBNull.Value
                    rowNewDaily("GasMeter1Rate") = DBNull.Value
                    ' With bCalcDisplacAvg also set, cumulative gas is cleared as well; otherwise
                    ' the running total is carried forward from the previous row.
                    If bCalcDisplacAvg Then
                        rowNewDaily("GasCum") = DBNull.Value
                    Else
                        rowNewDaily("GasCum") = rowPreviousDaily("GasCum")
                    End If
                Else
                    rowNewDaily("GasProduction") = rowPreviousDaily("GasProduction")
                    rowNewDaily("GasMeter1Rate") = rowPreviousDaily("GasMeter1Rate")
                End If
            ' Any other method, including a null or unrecognized value, copies the gas rate fields
            ' unchanged.
            Case Else
                rowNewDaily("GasProduction") = rowPreviousDaily("GasProduction")
                rowNewDaily("GasMeter1Rate") = rowPreviousDaily("GasMeter1Rate")
        End Select
        rowNewDaily("CalcGas") = rowPreviousDaily("CalcGas")
        ' Oil and water volumes are daily measurements, so they start empty instead of repeating
        ' the previous day's.
        rowNewDaily("OilProduction") = DBNull.Value
        rowNewDaily("WaterProduction") = DBNull.Value
        rowNewDaily("Status") = rowPreviousDaily("Status")

        ' Status "SI" forces 0 hours produced and 24 down-time hours. Other statuses copy
        ' HoursProduced but leave DownTimeHours as it was on the new row.
        Select Case Util.MNStr(rowNewDaily("Status"))
            Case "SI"
                ' If well is shutin, no production is recorded
                rowNewDaily("HoursProduced") = 0
                rowNewDaily("DownTimeHours") = 24
            Case Else
                rowNewDaily("HoursProduced") = rowPreviousDaily("HoursProduced")
        End Select

        ' Note: DSPM and DSPH are deliberately not autofilled, since they are more variable
        rowNewDaily("ChokeSize") = rowPreviousDaily("ChokeSize")
        rowNewDaily("BHP") = rowPreviousDaily("BHP")
        rowNewDaily("TubingPressure") = rowPreviousDaily("TubingPressure")
        rowNewDaily("CasingPressure") = rowPreviousDaily("CasingPressure")
        rowNewDaily("LinePressure") = rowPreviousDaily("LinePressure")
        ' Comments carry over only when bAutofillComments is set; otherwise the new row's existing
        ' comment is kept.
        If bAutofillComments Then
            rowNewDaily("Comments") = rowPreviousDaily("Comments")
        End If

        ' Unlike the other copied fields, tank gauges are stored as the string returned by
        ' Util.MNStr rather than as the raw cell value.
        rowNewDaily("TankGauge1") = Util.MNStr(rowPreviousDaily("TankGauge1"))
        rowNewDaily("TankGauge2") = Util.MNStr(rowPreviousDaily("TankGauge2"))
        rowNewDaily("TankGauge3") = Util.MNStr(rowPreviousDaily("TankGauge3"))
        rowNewDaily("TankGauge4") = Util.MNStr(rowPreviousDaily("TankGauge4"))
        rowNewDaily("TankGauge5") = Util.MNStr(rowPreviousDaily("TankGauge5"))
        rowNewDaily("TankGauge6") = Util.MNStr(rowPreviousDaily("TankGauge6"))
        rowNewDaily("TankGauge7") = Util.MNStr(rowPreviousDaily("TankGauge7"))
        rowNewDaily("TankGauge8") = Util.MNStr(rowPreviousDaily("TankGauge8"))
        rowNewDaily("TankGauge9") = Util.MNStr(rowPreviousDaily("TankGauge9"))
        rowNewDaily("TankGauge10") = Util.MNStr(rowPreviousDaily("TankGauge10"))
        rowNewDaily("TankGauge11") = Util.MNStr(rowPreviousDaily("TankGauge11"))
        rowNewDaily("TankGauge12") = Util.MNStr(rowPreviousDaily("TankGauge12"))

        ' Sales and disposition are cleared like the production volumes, while stock and check
        ' figures below are carried forward.
        rowNewDaily("OilSales") = DBNull.Value
        rowNewDaily("WaterDisposition") = DBNull.Value
        rowNewDaily("ShutInPressure") = rowPreviousDaily("ShutInPressure")
        rowNewDaily("ShutInHours") = rowPreviousDaily("ShutInHours")
        rowNewDaily("CheckMeterGasProduction") = rowPreviousDaily("CheckMeterGasProduction")
        rowNewDaily("OilStock") = rowPreviousDaily("OilStock")
        rowNewDaily("WaterStock") = rowPreviousDaily("WaterStock")
        rowNewDaily("CheckOilProduction") = rowPreviousDaily("CheckOilProduction")
        rowNewDaily("CheckWaterProduction") = rowPreviousDaily("CheckWaterProduction")

        rowNewDaily("GasTemperature") = rowPreviousDaily("GasTemperature")
        rowNewDaily("GasDifferential") = rowPreviousDaily("GasDifferential")
        rowNewDaily("Reason1") = rowPreviousDaily("Reason1")
        rowNewDaily("Reason2") = rowPreviousDaily("Reason2")
        rowNewDaily("PumpingUnitDowntime") = rowPreviousDaily("PumpingUnitDowntime")
        rowNewDaily("PumpingUnitReason") = rowPreviousDaily("PumpingUnitReason")
        rowNewDaily("GasStaticRoots") = rowPreviousDaily("GasStaticRoots")
        rowNewDaily("GasDifferentialRoots") = rowPreviousDaily("GasDifferentialRoots")
    End Sub
#End Region

End Class
