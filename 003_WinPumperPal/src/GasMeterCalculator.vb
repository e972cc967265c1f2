Namespace Calculation

    ''' <summary>
    ''' How a gas meter records: a linear chart (line pressure and differential read straight off
    ''' the chart), a square root chart (the readings are roots, 0 to 10) or a displacement meter
    ''' (a cumulative volume).
    ''' </summary>
    Public Enum EChartType
        Linear
        SqRoot
        Displac
    End Enum

    ''' <summary>
    ''' A meter's daily gas volume in Mcf from its readings. For the orifice charts the coefficient
    ''' is the meter's flow constant C' for Mcfd (CalcGasMeterCoef keeps C' * 0.024 for a linear
    ''' chart, and M * C' * 0.024 with the chart factor M for a square root chart), so the volume is
    ''' C * Sqrt((line pressure + PatmAdd) * differential) on a linear chart and C * static roots *
    ''' differential roots on a square root chart. A flowing temperature other than the 60 F base
    ''' is corrected by Ftf = Sqrt(520 / (460 + T)); no temperature (0) means none. The day's flow
    ''' is then cut to the hours the gas went to sales: the plunger's sales time when it is under
    ''' 24 hours, otherwise the hours left after the downtime. For a displacement meter the
    ''' coefficient is the meter factor and the volume is (cumulative - prior cumulative) * factor,
    ''' never below 0.
    ''' </summary>
    Public Class GasMeterCalculator

        Private m_dCoefficient As Double
        Private m_dPatmAdd As Double
        Private m_dSalesTime As Double
        Private m_dDowntimeHours As Double

        Public Sub New(ByVal dCoefficient As Double, ByVal dPatmAdd As Double, ByVal dSalesTime As Double, ByVal dDowntimeHours As Double)
            m_dCoefficient = dCoefficient
            m_dPatmAdd = dPatmAdd
            m_dSalesTime = dSalesTime
            m_dDowntimeHours = dDowntimeHours
        End Sub

        ''' <summary>
        ''' Linear: dReading1 the line pressure (psig), dReading2 the differential (in H2O).
        ''' SqRoot: dReading1 the static roots, dReading2 the differential roots. Both: dTemperature
        ''' the flowing temperature (F). Displac: dCum and dPriorCum the meter's readings. The result
        ''' is rounded to 0.1 Mcf.
        ''' </summary>
        Public Function Calculate(ByVal eChartType As EChartType, ByVal dReading1 As Decimal, ByVal dReading2 As Decimal, ByVal dTemperature As Decimal, ByVal dCum As Decimal, ByVal dPriorCum As Decimal) As Decimal
            Dim dMcf As Double
            Select Case eChartType
                Case EChartType.Displac
                    dMcf = Math.Max(0, CDbl(dCum - dPriorCum)) * m_dCoefficient
                    Return CDec(Math.Round(dMcf, 1))
                Case EChartType.Linear
                    Dim dPressureTimesDiff As Double = (CDbl(dReading1) + m_dPatmAdd) * CDbl(dReading2)
                    If dPressureTimesDiff > 0 Then dMcf = m_dCoefficient * Math.Sqrt(dPressureTimesDiff)
                Case EChartType.SqRoot
                    dMcf = m_dCoefficient * CDbl(dReading1) * CDbl(dReading2)
            End Select
            If dTemperature > 0 Then dMcf *= Math.Sqrt(520 / (460 + CDbl(dTemperature)))
            If m_dSalesTime > 0 AndAlso m_dSalesTime < 24 Then
                dMcf *= m_dSalesTime / 24
            ElseIf m_dDowntimeHours > 0 Then
                dMcf *= (24 - Math.Min(m_dDowntimeHours, 24)) / 24
            End If
            Return CDec(Math.Round(dMcf, 1))
        End Function

    End Class

End Namespace
