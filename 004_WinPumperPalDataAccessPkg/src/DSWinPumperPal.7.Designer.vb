Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DailyDataTable
        Inherits Global.System.Data.TypedTableBase(Of DailyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPropertyNumber = MyBase.Columns("PropertyNumber")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnGasProduction = MyBase.Columns("GasProduction")
            Me.columnOilProduction = MyBase.Columns("OilProduction")
            Me.columnWaterProduction = MyBase.Columns("WaterProduction")
            Me.columnHoursProduced = MyBase.Columns("HoursProduced")
            Me.columnSalesTime = MyBase.Columns("SalesTime")
            Me.columnChokeSize = MyBase.Columns("ChokeSize")
            Me.columnTubingPressure = MyBase.Columns("TubingPressure")
            Me.columnCasingPressure = MyBase.Columns("CasingPressure")
            Me.columnLinePressure = MyBase.Columns("LinePressure")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTankGauge1 = MyBase.Columns("TankGauge1")
            Me.columnTankGauge2 = MyBase.Columns("TankGauge2")
            Me.columnTankGauge3 = MyBase.Columns("TankGauge3")
            Me.columnTankGauge4 = MyBase.Columns("TankGauge4")
            Me.columnTankGauge5 = MyBase.Columns("TankGauge5")
            Me.columnTankGauge6 = MyBase.Columns("TankGauge6")
            Me.columnTankGauge7 = MyBase.Columns("TankGauge7")
            Me.columnTankGauge8 = MyBase.Columns("TankGauge8")
            Me.columnTankGauge9 = MyBase.Columns("TankGauge9")
            Me.columnTankGauge10 = MyBase.Columns("TankGauge10")
            Me.columnTankGauge11 = MyBase.Columns("TankGauge11")
            Me.columnTankGauge12 = MyBase.Columns("TankGauge12")
            Me.columnOilSales = MyBase.Columns("OilSales")
            Me.columnWaterDisposition = MyBase.Columns("WaterDisposition")
            Me.columnProducingMethod = MyBase.Columns("ProducingMethod")
            Me.columnShutInPressure = MyBase.Columns("ShutInPressure")
            Me.columnShutInHours = MyBase.Columns("ShutInHours")
            Me.columnCheckMeterGasProduction = MyBase.Columns("CheckMeterGasProduction")
            Me.columnOilStock = MyBase.Columns("OilStock")
            Me.columnWaterStock = MyBase.Columns("WaterStock")
            Me.columnCheckOilProduction = MyBase.Columns("CheckOilProduction")
            Me.columnCheckWaterProduction = MyBase.Columns("CheckWaterProduction")
            Me.columnGasPlateSize = MyBase.Columns("GasPlateSize")
            Me.columnGasChartType = MyBase.Columns("GasChartType")
            Me.columnGasCoefficient = MyBase.Columns("GasCoefficient")
            Me.columnGasCum = MyBase.Columns("GasCum")
            Me.columnGasTemperature = MyBase.Columns("GasTemperature")
            Me.columnGasDifferential = MyBase.Columns("GasDifferential")
            Me.columnReason1 = MyBase.Columns("Reason1")
            Me.columnReason2 = MyBase.Columns("Reason2")
            Me.columnModified = MyBase.Columns("Modified")
            Me.columnUser = MyBase.Columns("User")
            Me.columnDownTimeHours = MyBase.Columns("DownTimeHours")
            Me.columnWaterDrawoff = MyBase.Columns("WaterDrawoff")
            Me.columnOilAdjustment = MyBase.Columns("OilAdjustment")
            Me.columnOilTransferOn = MyBase.Columns("OilTransferOn")
            Me.columnWaterTransferOn = MyBase.Columns("WaterTransferOn")
            Me.columnTestDate = MyBase.Columns("TestDate")
            Me.columnStatusDate = MyBase.Columns("StatusDate")
            Me.columnProcessingStatus = MyBase.Columns("ProcessingStatus")
            Me.columnProcessingMessage = MyBase.Columns("ProcessingMessage")
            Me.columnCalcGas = MyBase.Columns("CalcGas")
            Me.columnFuelGas = MyBase.Columns("FuelGas")
            Me.columnGasStaticRoots = MyBase.Columns("GasStaticRoots")
            Me.columnGasDifferentialRoots = MyBase.Columns("GasDifferentialRoots")
            Me.columnPumpingUnitDowntime = MyBase.Columns("PumpingUnitDowntime")
            Me.columnPumpingUnitReason = MyBase.Columns("PumpingUnitReason")
            Me.columnTreatWithLeaseOil = MyBase.Columns("TreatWithLeaseOil")
            Me.columnBHP = MyBase.Columns("BHP")
            Me.columnGasMeter1Rate = MyBase.Columns("GasMeter1Rate")
            Me.columnGasMeter2Rate = MyBase.Columns("GasMeter2Rate")
            Me.columnGasMeter3Rate = MyBase.Columns("GasMeter3Rate")
            Me.columnGasLinePressure2 = MyBase.Columns("GasLinePressure2")
            Me.columnGasLinePressure3 = MyBase.Columns("GasLinePressure3")
            Me.columnGasDifferential2 = MyBase.Columns("GasDifferential2")
            Me.columnGasDifferential3 = MyBase.Columns("GasDifferential3")
            Me.columnGasInjection = MyBase.Columns("GasInjection")
            Me.columnGasFlare = MyBase.Columns("GasFlare")
            Me.columnWaterInjection = MyBase.Columns("WaterInjection")
            Me.columnWaterSupply = MyBase.Columns("WaterSupply")
            Me.columnDataCollectionTime = MyBase.Columns("DataCollectionTime")
            Me.columnGasBuyBack = MyBase.Columns("GasBuyBack")
            Me.columnGasSpotRate = MyBase.Columns("GasSpotRate")
            Me.columnGasScada = MyBase.Columns("GasScada")
            Me.columnGasScadaI = MyBase.Columns("GasScadaI")
            Me.columnGasScadaLinePressure = MyBase.Columns("GasScadaLinePressure")
            Me.columnJetPumpInjectionRate = MyBase.Columns("JetPumpInjectionRate")
            Me.columnJetPumpInjPres = MyBase.Columns("JetPumpInjPres")
            Me.columnChlorides = MyBase.Columns("Chlorides")
            Me.columnPumpIntakePres = MyBase.Columns("PumpIntakePres")
            Me.columnSubPumpFrequency = MyBase.Columns("SubPumpFrequency")
            Me.columnUpstreamPres = MyBase.Columns("UpstreamPres")
            Me.columnWaterSpecGrav = MyBase.Columns("WaterSpecGrav")
            Me.columnLWTR = MyBase.Columns("LWTR")
            Me.columnSPM = MyBase.Columns("SPM")
            Me.columnGLValveDepth = MyBase.Columns("GLValveDepth")
            Me.columnBHPtbg = MyBase.Columns("BHPtbg")
            Me.columnBHPcsg = MyBase.Columns("BHPcsg")
            Me.columnFluidLevel = MyBase.Columns("FluidLevel")
            Me.columnPumpFillage = MyBase.Columns("PumpFillage")
            Me.columnChokeCasing = MyBase.Columns("ChokeCasing")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPropertyNumber = New Global.System.Data.DataColumn("PropertyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyNumber)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnGasProduction = New Global.System.Data.DataColumn("GasProduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasProduction)
            Me.columnOilProduction = New Global.System.Data.DataColumn("OilProduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilProduction)
            Me.columnWaterProduction = New Global.System.Data.DataColumn("WaterProduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterProduction)
            Me.columnHoursProduced = New Global.System.Data.DataColumn("HoursProduced", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoursProduced)
            Me.columnSalesTime = New Global.System.Data.DataColumn("SalesTime", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTime)
            Me.columnChokeSize = New Global.System.Data.DataColumn("ChokeSize", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokeSize)
            Me.columnTubingPressure = New Global.System.Data.DataColumn("TubingPressure", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTubingPressure)
            Me.columnCasingPressure = New Global.System.Data.DataColumn("CasingPressure", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCasingPressure)
            Me.columnLinePressure = New Global.System.Data.DataColumn("LinePressure", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinePressure)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTankGauge1 = New Global.System.Data.DataColumn("TankGauge1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankGauge1)
            Me.columnTankGauge2 = New Global.System.Data.DataColumn("TankGauge2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankGauge2)
            Me.columnTankGauge3 = New Global.System.Data.DataColumn("TankGauge3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankGauge3)
            Me.columnTankGauge4 = New Global.System.Data.DataColumn("TankGauge4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankGauge4)
            Me.columnTankGauge5 = New Global.System.Data.DataColumn("TankGauge5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankGauge5)
            Me.columnTankGauge6 = New Global.System.Data.DataColumn("TankGauge6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankGauge6)
            Me.columnTankGauge7 = New Global.System.Data.DataColumn("TankGauge7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankGauge7)
            Me.columnTankGauge8 = New Global.System.Data.DataColumn("TankGauge8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankGauge8)
            Me.columnTankGauge9 = New Global.System.Data.DataColumn("TankGauge9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankGauge9)
            Me.columnTankGauge10 = New Global.System.Data.DataColumn("TankGauge10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankGauge10)
            Me.columnTankGauge11 = New Global.System.Data.DataColumn("TankGauge11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankGauge11)
            Me.columnTankGauge12 = New Global.System.Data.DataColumn("TankGauge12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankGauge12)
            Me.columnOilSales = New Global.System.Data.DataColumn("OilSales", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilSales)
            Me.columnWaterDisposition = New Global.System.Data.DataColumn("WaterDisposition", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterDisposition)
            Me.columnProducingMethod = New Global.System.Data.DataColumn("ProducingMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducingMethod)
            Me.columnShutInPressure = New Global.System.Data.DataColumn("ShutInPressure", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutInPressure)
            Me.columnShutInHours = New Global.System.Data.DataColumn("ShutInHours", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutInHours)
            Me.columnCheckMeterGasProduction = New Global.System.Data.DataColumn("CheckMeterGasProduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckMeterGasProduction)
            Me.columnOilStock = New Global.System.Data.DataColumn("OilStock", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilStock)
            Me.columnWaterStock = New Global.System.Data.DataColumn("WaterStock", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterStock)
            Me.columnCheckOilProduction = New Global.System.Data.DataColumn("CheckOilProduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckOilProduction)
            Me.columnCheckWaterProduction = New Global.System.Data.DataColumn("CheckWaterProduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckWaterProduction)
            Me.columnGasPlateSize = New Global.System.Data.DataColumn("GasPlateSize", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasPlateSize)
            Me.columnGasChartType = New Global.System.Data.DataColumn("GasChartType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasChartType)
            Me.columnGasCoefficient = New Global.System.Data.DataColumn("GasCoefficient", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasCoefficient)
            Me.columnGasCum = New Global.System.Data.DataColumn("GasCum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasCum)
            Me.columnGasTemperature = New Global.System.Data.DataColumn("GasTemperature", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasTemperature)
            Me.columnGasDifferential = New Global.System.Data.DataColumn("GasDifferential", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasDifferential)
            Me.columnReason1 = New Global.System.Data.DataColumn("Reason1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReason1)
            Me.columnReason2 = New Global.System.Data.DataColumn("Reason2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReason2)
            Me.columnModified = New Global.System.Data.DataColumn("Modified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModified)
            Me.columnUser = New Global.System.Data.DataColumn("User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser)
            Me.columnDownTimeHours = New Global.System.Data.DataColumn("DownTimeHours", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownTimeHours)
            Me.columnWaterDrawoff = New Global.System.Data.DataColumn("WaterDrawoff", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterDrawoff)
            Me.columnOilAdjustment = New Global.System.Data.DataColumn("OilAdjustment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilAdjustment)
            Me.columnOilTransferOn = New Global.System.Data.DataColumn("OilTransferOn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilTransferOn)
            Me.columnWaterTransferOn = New Global.System.Data.DataColumn("WaterTransferOn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterTransferOn)
            Me.columnTestDate = New Global.System.Data.DataColumn("TestDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestDate)
            Me.columnStatusDate = New Global.System.Data.DataColumn("StatusDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusDate)
            Me.columnProcessingStatus = New Global.System.Data.DataColumn("ProcessingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessingStatus)
            Me.columnProcessingMessage = New Global.System.Data.DataColumn("ProcessingMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessingMessage)
            Me.columnCalcGas = New Global.System.Data.DataColumn("CalcGas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcGas)
            Me.columnFuelGas = New Global.System.Data.DataColumn("FuelGas", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuelGas)
            Me.columnGasStaticRoots = New Global.System.Data.DataColumn("GasStaticRoots", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasStaticRoots)
            Me.columnGasDifferentialRoots = New Global.System.Data.DataColumn("GasDifferentialRoots", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasDifferentialRoots)
            Me.columnPumpingUnitDowntime = New Global.System.Data.DataColumn("PumpingUnitDowntime", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitDowntime)
            Me.columnPumpingUnitReason = New Global.System.Data.DataColumn("PumpingUnitReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitReason)
            Me.columnTreatWithLeaseOil = New Global.System.Data.DataColumn("TreatWithLeaseOil", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreatWithLeaseOil)
            Me.columnBHP = New Global.System.Data.DataColumn("BHP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBHP)
            Me.columnGasMeter1Rate = New Global.System.Data.DataColumn("GasMeter1Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasMeter1Rate)
            Me.columnGasMeter2Rate = New Global.System.Data.DataColumn("GasMeter2Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasMeter2Rate)
            Me.columnGasMeter3Rate = New Global.System.Data.DataColumn("GasMeter3Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasMeter3Rate)
            Me.columnGasLinePressure2 = New Global.System.Data.DataColumn("GasLinePressure2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasLinePressure2)
            Me.columnGasLinePressure3 = New Global.System.Data.DataColumn("GasLinePressure3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasLinePressure3)
            Me.columnGasDifferential2 = New Global.System.Data.DataColumn("GasDifferential2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasDifferential2)
            Me.columnGasDifferential3 = New Global.System.Data.DataColumn("GasDifferential3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasDifferential3)
            Me.columnGasInjection = New Global.System.Data.DataColumn("GasInjection", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasInjection)
            Me.columnGasFlare = New Global.System.Data.DataColumn("GasFlare", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasFlare)
            Me.columnWaterInjection = New Global.System.Data.DataColumn("WaterInjection", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterInjection)
            Me.columnWaterSupply = New Global.System.Data.DataColumn("WaterSupply", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterSupply)
            Me.columnDataCollectionTime = New Global.System.Data.DataColumn("DataCollectionTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCollectionTime)
            Me.columnGasBuyBack = New Global.System.Data.DataColumn("GasBuyBack", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasBuyBack)
            Me.columnGasSpotRate = New Global.System.Data.DataColumn("GasSpotRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasSpotRate)
            Me.columnGasScada = New Global.System.Data.DataColumn("GasScada", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasScada)
            Me.columnGasScadaI = New Global.System.Data.DataColumn("GasScadaI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasScadaI)
            Me.columnGasScadaLinePressure = New Global.System.Data.DataColumn("GasScadaLinePressure", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasScadaLinePressure)
            Me.columnJetPumpInjectionRate = New Global.System.Data.DataColumn("JetPumpInjectionRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJetPumpInjectionRate)
            Me.columnJetPumpInjPres = New Global.System.Data.DataColumn("JetPumpInjPres", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJetPumpInjPres)
            Me.columnChlorides = New Global.System.Data.DataColumn("Chlorides", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChlorides)
            Me.columnPumpIntakePres = New Global.System.Data.DataColumn("PumpIntakePres", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpIntakePres)
            Me.columnSubPumpFrequency = New Global.System.Data.DataColumn("SubPumpFrequency", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubPumpFrequency)
            Me.columnUpstreamPres = New Global.System.Data.DataColumn("UpstreamPres", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpstreamPres)
            Me.columnWaterSpecGrav = New Global.System.Data.DataColumn("WaterSpecGrav", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterSpecGrav)
            Me.columnLWTR = New Global.System.Data.DataColumn("LWTR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLWTR)
            Me.columnSPM = New Global.System.Data.DataColumn("SPM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPM)
            Me.columnGLValveDepth = New Global.System.Data.DataColumn("GLValveDepth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLValveDepth)
            Me.columnBHPtbg = New Global.System.Data.DataColumn("BHPtbg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBHPtbg)
            Me.columnBHPcsg = New Global.System.Data.DataColumn("BHPcsg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBHPcsg)
            Me.columnFluidLevel = New Global.System.Data.DataColumn("FluidLevel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFluidLevel)
            Me.columnPumpFillage = New Global.System.Data.DataColumn("PumpFillage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpFillage)
            Me.columnChokeCasing = New Global.System.Data.DataColumn("ChokeCasing", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokeCasing)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPropertyNumber, Me.columnDate}, true))
            Me.columnPropertyNumber.AllowDBNull = false
            Me.columnPropertyNumber.MaxLength = 15
            Me.columnDate.AllowDBNull = false
            Me.columnComments.MaxLength = 255
            Me.columnSource.MaxLength = 50
            Me.columnStatus.MaxLength = 15
            Me.columnTankGauge1.MaxLength = 15
            Me.columnTankGauge2.MaxLength = 15
            Me.columnTankGauge3.MaxLength = 15
            Me.columnTankGauge4.MaxLength = 15
            Me.columnTankGauge5.MaxLength = 15
            Me.columnTankGauge6.MaxLength = 15
            Me.columnTankGauge7.MaxLength = 15
            Me.columnTankGauge8.MaxLength = 15
            Me.columnTankGauge9.MaxLength = 15
            Me.columnTankGauge10.MaxLength = 15
            Me.columnTankGauge11.MaxLength = 15
            Me.columnTankGauge12.MaxLength = 15
            Me.columnProducingMethod.MaxLength = 15
            Me.columnGasChartType.MaxLength = 15
            Me.columnReason1.MaxLength = 15
            Me.columnReason2.MaxLength = 15
            Me.columnUser.MaxLength = 20
            Me.columnProcessingStatus.MaxLength = 15
            Me.columnProcessingMessage.MaxLength = 255
            Me.columnPumpingUnitReason.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDailyRow() As DailyRow
            Return CType(Me.NewRow,DailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DailyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DailyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DailyRowChanged(Me, New DailyRowChangeEvent(CType(e.Row,DailyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DailyRowChanging(Me, New DailyRowChangeEvent(CType(e.Row,DailyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DailyRowDeleted(Me, New DailyRowChangeEvent(CType(e.Row,DailyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DailyRowDeleting(Me, New DailyRowChangeEvent(CType(e.Row,DailyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDailyRow(ByVal row As DailyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
