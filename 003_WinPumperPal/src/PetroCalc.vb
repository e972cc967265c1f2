''' <summary>
''' Gas properties and the orifice meter's flow constant, for the gas meter coefficient.
''' Pressures are psia, temperatures degrees F, lengths inches, mole fractions 0 to 1.
''' </summary>
Public Class PetroCalc

    ''' <summary>
    ''' The gas compressibility factor Z (Standing-Katz, by the Dranchuk-Abou-Kassem equation) at
    ''' dTemp and dPres. The pseudo-critical temperature and pressure come from the gravity by
    ''' Standing's correlation, for miscellaneous (separator) gas when sGasType is "M" and for
    ''' condensate well fluids otherwise; the nitrogen is mixed in by Kay's rule, and with sCorrection
    ''' "W" the CO2 and H2S by the Wichert-Aziz correction. The heating value and dGtl are not needed
    ''' by these correlations. For example 0.7 gravity, 5% CO2, 10% H2S at 160 F and 3500 psia gives
    ''' about 0.89.
    ''' </summary>
    Public Shared Function ZFactor(ByVal dTemp As Double, ByVal dPres As Double, ByVal dGravity As Double, ByVal dHeatingValue As Double, ByVal dGtl As Double, ByVal sGasType As String, ByVal sCorrection As String, ByVal dCO2 As Double, ByVal dH2S As Double, ByVal dN2 As Double) As Single
        ' Hydrocarbon (with acid gas) part of the gravity, without the nitrogen.
        Dim dGravityHc As Double = (dGravity - 0.967 * dN2) / (1 - dN2)
        Dim dTpc, dPpc As Double
        If sGasType = "M" Then
            dTpc = 168 + 325 * dGravityHc - 12.5 * dGravityHc ^ 2
            dPpc = 677 + 15 * dGravityHc - 37.5 * dGravityHc ^ 2
        Else
            dTpc = 187 + 330 * dGravityHc - 71.5 * dGravityHc ^ 2
            dPpc = 706 - 51.7 * dGravityHc - 11.1 * dGravityHc ^ 2
        End If
        ' Nitrogen: critical point 227.3 R, 493.1 psia.
        dTpc = (1 - dN2) * dTpc + dN2 * 227.3
        dPpc = (1 - dN2) * dPpc + dN2 * 493.1
        If sCorrection = "W" Then
            Dim A As Double = dCO2 + dH2S
            Dim B As Double = dH2S
            Dim dEpsilon As Double = 120 * (A ^ 0.9 - A ^ 1.6) + 15 * (B ^ 0.5 - B ^ 4)
            Dim dTpcCorr As Double = dTpc - dEpsilon
            dPpc = dPpc * dTpcCorr / (dTpc + B * (1 - B) * dEpsilon)
            dTpc = dTpcCorr
        End If
        Return CSng(prvZDak((dTemp + 460) / dTpc, dPres / dPpc))
    End Function

    ''' <summary>
    ''' Z at the pseudo-reduced temperature and pressure, from the Dranchuk-Abou-Kassem equation
    ''' solved for the reduced density by Newton's method.
    ''' </summary>
    Private Shared Function prvZDak(ByVal dTpr As Double, ByVal dPpr As Double) As Double
        Const A1 As Double = 0.3265, A2 As Double = -1.07, A3 As Double = -0.5339, A4 As Double = 0.01569
        Const A5 As Double = -0.05165, A6 As Double = 0.5475, A7 As Double = -0.7361, A8 As Double = 0.1844
        Const A9 As Double = 0.1056, A10 As Double = 0.6134, A11 As Double = 0.721
        If dPpr <= 0 Then Return 1
        Dim C1 As Double = A1 + A2 / dTpr + A3 / dTpr ^ 3 + A4 / dTpr ^ 4 + A5 / dTpr ^ 5
        Dim C2 As Double = A6 + A7 / dTpr + A8 / dTpr ^ 2
        Dim C3 As Double = A9 * (A7 / dTpr + A8 / dTpr ^ 2)
        Dim C4 As Double = A10 / dTpr ^ 3
        ' F(rho) = z(rho) - 0.27 Ppr / (rho Tpr) = 0, starting from the ideal gas.
        Dim dRho As Double = 0.27 * dPpr / dTpr
        For i As Integer = 1 To 100
            Dim dRho2 As Double = dRho * dRho
            Dim dExp As Double = Math.Exp(-A11 * dRho2)
            Dim dZ As Double = 1 + C1 * dRho + C2 * dRho2 - C3 * dRho ^ 5 + C4 * dRho2 * (1 + A11 * dRho2) * dExp
            Dim dF As Double = dZ - 0.27 * dPpr / (dRho * dTpr)
            Dim dDz As Double = C1 + 2 * C2 * dRho - 5 * C3 * dRho ^ 4 + 2 * C4 * dRho * dExp * (1 + A11 * dRho2 - A11 * A11 * dRho2 * dRho2)
            Dim dDf As Double = dDz + 0.27 * dPpr / (dRho2 * dTpr)
            Dim dStep As Double = dF / dDf
            dRho -= dStep
            If dRho <= 0 Then dRho = 0.0001
            If Math.Abs(dStep) < 0.0000000001 Then Exit For
        Next
        Return 0.27 * dPpr / (dRho * dTpr)
    End Function

    ''' <summary>
    ''' The orifice meter's flow constant C' (scf per hour per Sqrt(in H2O * psia)) by the factors of
    ''' AGA Report No. 3 (1985): C' = Fb * Fr * Y * Fpb * Ftb * Ftf * Fg * Fpv, with the basic orifice
    ''' factor Fb and the Reynolds number factor Fr from the flange tap (TapType "FLANGE") or pipe tap
    ''' (any other) coefficient equations, the expansion factor Y for the static pressure taken at the
    ''' upstream tap (sStaticTap "S"; at the downstream tap otherwise), Fpb = 14.73 / base pressure,
    ''' Ftb = (460 + base temperature) / 520, Ftf = Sqrt(520 / (460 + flowing temperature)),
    ''' Fg = Sqrt(1 / gravity) and Fpv = Sqrt(1 / Z) (1 when Z is 0). With no line pressure or
    ''' differential Fr and Y are 1. The ByRef arguments get the pieces: Full the hourly flow (scf) at
    ''' these conditions, D and d squared, Beta = d / D, the factors, FmpvX the product of all
    ''' factors but Fb, Ev = 1 / Sqrt(1 - Beta^4) and Cd the discharge coefficient.
    ''' </summary>
    Public Shared Function OrificeFlowConstant(ByVal dLinePres As Double, ByVal dDiff As Double, ByVal dTubeDia As Double, ByVal dPlateDia As Double, ByVal sTapType As String,
                                               ByVal dGravity As Double, ByVal dTemp As Double, ByVal dZ As Double, ByVal dPresBase As Double, ByVal dTempBase As Double, ByVal sStaticTap As String,
                                               ByRef Full As Double, ByRef TubeDiaSqrd As Double, ByRef PlateDiaSqrd As Double, ByRef Beta As Double,
                                               ByRef Fb As Double, ByRef Fg As Double, ByRef Ftf As Double, ByRef Fpb As Double, ByRef Ftb As Double, ByRef Fpv As Double,
                                               ByRef Fr As Double, ByRef Y As Double, ByRef FmpvX As Double, ByRef Ev As Double, ByRef Cd As Double) As Double
        Dim D As Double = dTubeDia
        Dim dd As Double = dPlateDia
        TubeDiaSqrd = D * D
        PlateDiaSqrd = dd * dd
        Beta = dd / D
        Dim dKe, dB As Double
        If UCase(sTapType) = "FLANGE" Then
            dKe = 0.5993 + 0.007 / D + (0.364 + 0.076 / Math.Sqrt(D)) * Beta ^ 4 _
                + 0.4 * (1.6 - 1 / D) ^ 5 * prvPositive((0.07 + 0.5 / D) - Beta) ^ 2.5 _
                - (0.009 + 0.034 / D) * prvPositive(0.5 - Beta) ^ 1.5 _
                + (65 / (D * D) + 3) * prvPositive(Beta - 0.7) ^ 2.5
            dB = 530 / Math.Sqrt(D)
        Else
            dKe = 0.5925 + 0.0182 / D + (0.44 - 0.06 / D) * Beta ^ 2 + (0.935 + 0.225 / D) * Beta ^ 5 _
                + 1.35 * Beta ^ 14 + 1.43 / Math.Sqrt(D) * prvPositive(0.25 - Beta) ^ 2.5
            dB = 875 / D + 75
        End If
        Dim dE As Double = dd * (830 - 5000 * Beta + 9000 * Beta ^ 2 - 4200 * Beta ^ 3 + dB)
        Dim dK0 As Double = dKe / (1 + 15 * dE / (1000000 * dd))
        Fb = 338.17 * PlateDiaSqrd * dK0
        Dim dHwPf As Double = dDiff * dLinePres
        If dHwPf > 0 Then
            Fr = 1 + dE / (12835 * dd * dK0) / Math.Sqrt(dHwPf)
            Dim dX As Double = dDiff / (27.707 * dLinePres)
            If sStaticTap = "S" Then
                Y = 1 - (0.41 + 0.35 * Beta ^ 4) * dX / 1.3
            Else
                ' x from the downstream pressure.
                dX = dDiff / (27.707 * (dLinePres - dDiff / 27.707))
                Y = Math.Sqrt(1 + dX) - (0.41 + 0.35 * Beta ^ 4) * dX / (1.3 * Math.Sqrt(1 + dX))
            End If
        Else
            Fr = 1
            Y = 1
        End If
        Fpb = 14.73 / dPresBase
        Ftb = (460 + dTempBase) / 520
        Ftf = Math.Sqrt(520 / (460 + dTemp))
        Fg = Math.Sqrt(1 / dGravity)
        If dZ > 0 Then Fpv = Math.Sqrt(1 / dZ) Else Fpv = 1
        FmpvX = Fr * Y * Fpb * Ftb * Ftf * Fg * Fpv
        Ev = 1 / Math.Sqrt(1 - Beta ^ 4)
        Cd = dK0 / Ev
        Dim dC As Double = Fb * FmpvX
        Full = dC * Math.Sqrt(Math.Max(dHwPf, 0))
        Return dC
    End Function

    Private Shared Function prvPositive(ByVal d As Double) As Double
        Return Math.Max(d, 0)
    End Function

End Class
