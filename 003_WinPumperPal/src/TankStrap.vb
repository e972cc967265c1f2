''' <summary>
''' Barrels in a strapped tank. The strap is the table dfrmTankTable keeps ("rows|QtrIncr|BblPerIncr|...",
''' heights in quarter inches) and its TankStockFromStrap integrates it; gauges come here in inches.
''' </summary>
Module TankStrap

    ''' <summary>
    ''' The oil and water in the tank from the oil column (top gauge less bottom gauge) and the water
    ''' (bottom gauge), both in inches: water is the strap's barrels up to the bottom gauge, oil those
    ''' from there up to the top gauge. For example strap "2|48|1.5|96|2|" with 12 inches of oil over
    ''' 6 of water gives 84 bbl oil and 36 bbl water.
    ''' </summary>
    Sub TankStockFromStrap(ByVal sTankStrap As String, ByVal dOilInches As Double, ByRef dOilBbl As Double, ByVal dWaterInches As Double, ByRef dWaterBbl As Double)
        Dim fBblTop, fBblBottom As Single
        dfrmTankTable.TankStockFromStrap(sTankStrap, 0, 0, CInt((dOilInches + dWaterInches) * 4), fBblTop, 0, 0, CInt(dWaterInches * 4), fBblBottom)
        dWaterBbl = fBblBottom
        dOilBbl = fBblTop - fBblBottom
    End Sub

    ''' <summary>
    ''' The barrels between the opening and the closing gauge (inches): those at the opening gauge
    ''' less those at the closing gauge, negative when the tank rose. An empty strap, which the
    ''' caller reports as an error, gives 0.
    ''' </summary>
    Sub TankDispFromStrap(ByVal sTankStrap As String, ByVal dOpenInches As Double, ByVal dCloseInches As Double, ByRef dBbls As Double)
        Dim fBblOpen, fBblClose As Single
        dBbls = 0
        If sTankStrap.Trim.Length = 0 Then Return
        dfrmTankTable.TankStockFromStrap(sTankStrap, 0, 0, CInt(dOpenInches * 4), fBblOpen, 0, 0, CInt(dCloseInches * 4), fBblClose)
        dBbls = fBblOpen - fBblClose
    End Sub

End Module
