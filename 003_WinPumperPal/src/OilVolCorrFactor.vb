''' <summary>
''' Temperature correction of crude oil by the API/ASTM petroleum measurement tables for
''' generalized crude oils (API MPMS 11.1, ASTM D1250: Table 5A and Table 6A).
''' </summary>
Public Class OilVolCorrFactor

    ' The crude oil constant of the thermal expansion coefficient, alpha60 = K0 / rho60^2 (kg/m3).
    Private Const K0 As Double = 341.0957
    ' Water at 60 F, kg/m3.
    Private Const WATER60 As Double = 999.012

    ''' <summary>
    ''' The volume correction factor that takes oil at dTankTemp to 60 F (Table 6A), for the oil whose
    ''' glass hydrometer read dObservedApi at dObservedTemp. dCorrectedApi gets that reading's
    ''' gravity at 60 F (Table 5A). An input outside the tables (-10 to 100 API, -58 to 302 F) gives
    ''' -1. For example 40 API at 60 F in a tank at 90 F gives 0.9849.
    ''' </summary>
    Public Shared Function c(ByVal dObservedApi As Double, ByVal dObservedTemp As Double, ByVal dTankTemp As Double, ByRef dCorrectedApi As Double) As Double
        If dObservedApi < -10 OrElse dObservedApi > 100 OrElse Not prvTempInRange(dObservedTemp) OrElse Not prvTempInRange(dTankTemp) Then Return -1
        ' Table 5A: the reading corrected for the glass hydrometer's own expansion, then taken back
        ' to 60 F until the density at 60 F holds still.
        Dim dT As Double = dObservedTemp - 60
        Dim dRhoObserved As Double = prvDensity(dObservedApi) * (1 - 0.00001278 * dT - 0.0000000062 * dT * dT)
        Dim dRho60 As Double = dRhoObserved
        For i As Integer = 1 To 50
            Dim dRhoNext As Double = dRhoObserved / prvCtl(dRho60, dObservedTemp)
            If Math.Abs(dRhoNext - dRho60) < 0.00001 Then
                dRho60 = dRhoNext
                Exit For
            End If
            dRho60 = dRhoNext
        Next
        dCorrectedApi = 141.5 * WATER60 / dRho60 - 131.5
        ' Table 6A.
        Return prvCtl(dRho60, dTankTemp)
    End Function

    Private Shared Function prvTempInRange(ByVal dTemp As Double) As Boolean
        Return dTemp >= -58 AndAlso dTemp <= 302
    End Function

    Private Shared Function prvDensity(ByVal dApi As Double) As Double
        Return 141.5 * WATER60 / (131.5 + dApi)
    End Function

    ' CTL = exp(-alpha60 * dT * (1 + 0.8 * alpha60 * dT)), dT = T - 60.
    Private Shared Function prvCtl(ByVal dRho60 As Double, ByVal dTemp As Double) As Double
        Dim dAlpha As Double = K0 / (dRho60 * dRho60)
        Dim dT As Double = dTemp - 60
        Return Math.Exp(-dAlpha * dT * (1 + 0.8 * dAlpha * dT))
    End Function

End Class
