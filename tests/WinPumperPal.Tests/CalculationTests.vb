' The calculations the daily jobs rest on: a gas meter's day, the gas Z factor, a run ticket's
' temperature correction and a strapped tank's barrels.
Public Class CalculationTests

    ' CalcGasMeterCoef's own example: C' = 100 scf/hr (2.4 for Mcfd) at 100 psia and 25 in H2O is
    ' 2.4 * Sqrt(100 * 25) = 120 Mcfd; a linear chart reads gauge pressure, PatmAdd makes it absolute.
    <Fact>
    Public Sub Linear_CoefficientTimesRootOfAbsolutePressureTimesDifferential()
        Dim calculator As New GasMeterCalculator(2.4, 14.7, 0, 0)
        Assert.Equal(120D, calculator.Calculate(EChartType.Linear, 85.3D, 25D, 0D, 0D, 0D))
    End Sub

    ' The same flow on an L-10 square root chart with ranges 1000 psi and 100 in: field coefficient
    ' M * C' * 0.024 with M = Sqrt(1000 * 100) / 100, static roots 10 * Sqrt(100 / 1000), differential
    ' roots 10 * Sqrt(25 / 100) = 5.
    <Fact>
    Public Sub SqRoot_FieldCoefficientTimesStaticRootsTimesDifferentialRoots()
        Dim dFieldCoef As Double = Math.Sqrt(1000 * 100) * 0.01 * 2.4
        Dim calculator As New GasMeterCalculator(dFieldCoef, 0, 0, 0)
        Assert.Equal(120D, calculator.Calculate(EChartType.SqRoot, CDec(10 * Math.Sqrt(0.1)), 5D, 0D, 0D, 0D))
    End Sub

    ' A displacement meter's day is the cumulative's rise times the meter factor; a meter reset
    ' (a lower cumulative) gives none.
    <Fact>
    Public Sub Displac_RiseOfCumulativeTimesFactor_NeverNegative()
        Dim calculator As New GasMeterCalculator(1.02, 0, 0, 0)
        Assert.Equal(306D, calculator.Calculate(EChartType.Displac, 0D, 0D, 0D, 1000D, 700D))
        Assert.Equal(0D, calculator.Calculate(EChartType.Displac, 0D, 0D, 0D, 100D, 700D))
    End Sub

    ' The flowing temperature corrects by Ftf = Sqrt(520 / (460 + T)); the day is cut to the hours
    ' produced (6 hours down leaves 18), and a plunger's sales time under 24 hours takes their place.
    <Fact>
    Public Sub Linear_TemperatureDowntimeAndSalesTimeCutTheDay()
        Assert.Equal(115.6D, New GasMeterCalculator(2.4, 14.7, 0, 0).Calculate(EChartType.Linear, 85.3D, 25D, 100D, 0D, 0D))
        Assert.Equal(90D, New GasMeterCalculator(2.4, 14.7, 0, 6).Calculate(EChartType.Linear, 85.3D, 25D, 0D, 0D, 0D))
        Assert.Equal(60D, New GasMeterCalculator(2.4, 14.7, 12, 6).Calculate(EChartType.Linear, 85.3D, 25D, 0D, 0D, 0D))
    End Sub

    ' Published example (sour gas, Wichert-Aziz): gravity 0.7 with 5% CO2 and 10% H2S at 3500 psia
    ' and 160 F has epsilon 20.7, Tpr 1.68, Ppr 5.55 and z = 0.89 from the Standing-Katz chart.
    <Fact>
    Public Sub ZFactor_SourGas_WichertAzizExample()
        Dim z As Single = PetroCalc.ZFactor(160, 3500, 0.7, 0, 0, "M", "W", 0.05, 0.1, 0)
        Assert.InRange(z, 0.88F, 0.9F)
    End Sub

    ' The acid gas correction matters: without it the same gas reads a lower z.
    <Fact>
    Public Sub ZFactor_WithoutCorrection_Differs()
        Dim zCorrected As Single = PetroCalc.ZFactor(160, 3500, 0.7, 0, 0, "M", "W", 0.05, 0.1, 0)
        Dim zPlain As Single = PetroCalc.ZFactor(160, 3500, 0.7, 0, 0, "M", "", 0.05, 0.1, 0)
        Assert.True(zPlain < zCorrected - 0.005)
    End Sub

    ' API MPMS 11.1 (2004), section 11.1.6.1 example 1: crude oil of 17.785 API at 60 F held at
    ' -27.7 F has CTL 1.03301.
    <Fact>
    Public Sub OilVolCorrFactor_Table6A_PublishedExample()
        Dim dCorrectedApi As Double
        Dim dVcf As Double = OilVolCorrFactor.c(17.785, 60, -27.7, dCorrectedApi)
        Assert.Equal(1.03301, dVcf, 4)
        Assert.Equal(17.785, dCorrectedApi, 3)
    End Sub

    ' Table 5A, printed example: a hydrometer reading of 40.5 API at 83 F is 38.7 API at 60 F.
    <Fact>
    Public Sub OilVolCorrFactor_Table5A_ObservedGravityTo60F()
        Dim dCorrectedApi As Double
        OilVolCorrFactor.c(40.5, 83, 60, dCorrectedApi)
        Assert.InRange(dCorrectedApi, 38.55, 38.85)
    End Sub

    ' A reading outside the tables gives -1, which the run ticket reports instead of correcting.
    <Fact>
    Public Sub OilVolCorrFactor_OutOfRange_GivesMinusOne()
        Dim dCorrectedApi As Double
        Assert.Equal(-1.0, OilVolCorrFactor.c(35, 60, 350, dCorrectedApi))
    End Sub

    ' Strap "2|48|1.5|96|2|": 1.5 bbl per quarter inch up to 48 quarters (12 in), 2 above. 12 in of
    ' oil over 6 in of water: the water is 24 quarters * 1.5 = 36 bbl; the top at 72 quarters holds
    ' 48 * 1.5 + 24 * 2 = 120 bbl, so the oil is 84, reaching into the second row.
    <Fact>
    Public Sub TankStockFromStrap_BetweenTwoRows()
        Dim dOil, dWater As Double
        TankStockFromStrap("2|48|1.5|96|2|", 12, dOil, 6, dWater)
        Assert.Equal(36.0, dWater, 3)
        Assert.Equal(84.0, dOil, 3)
    End Sub

    ' A run ticket on a strapped tank: the barrels between the opening and closing gauges.
    <Fact>
    Public Sub TankDispFromStrap_BarrelsBetweenGauges()
        Dim dBbls As Double
        TankDispFromStrap("2|48|1.5|96|2|", 18, 6, dBbls)
        Assert.Equal(84.0, dBbls, 3)
    End Sub

End Class
