Partial Public Class DSWinPumperPalReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RptDailyMonthlyGaugeSheetDataTable
        Inherits Global.System.Data.TypedTableBase(Of RptDailyMonthlyGaugeSheetRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPropertyNumber = New Global.System.Data.DataColumn("PropertyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyNumber)
            Me.columnLeaseName = New Global.System.Data.DataColumn("LeaseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseName)
            Me.columnField = New Global.System.Data.DataColumn("Field", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnCounty = New Global.System.Data.DataColumn("County", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounty)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZone = New Global.System.Data.DataColumn("Zone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZone)
            Me.columnOperator = New Global.System.Data.DataColumn("Operator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnOperator.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "OperatorColumn")
            Me.columnOperator.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOperator")
            Me.columnOperator.ExtendedProperties.Add("Generator_UserColumnName", "Operator")
            MyBase.Columns.Add(Me.columnOperator)
            Me.columnOilPurchaser = New Global.System.Data.DataColumn("OilPurchaser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilPurchaser)
            Me.columnGasPurchaser = New Global.System.Data.DataColumn("GasPurchaser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasPurchaser)
            Me.columnProducingMethod = New Global.System.Data.DataColumn("ProducingMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducingMethod)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnDirections = New Global.System.Data.DataColumn("Directions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirections)
            Me.columnCentralLease = New Global.System.Data.DataColumn("CentralLease", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentralLease)
            Me.columnSpecificGravity = New Global.System.Data.DataColumn("SpecificGravity", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecificGravity)
            Me.columnMolePctN2 = New Global.System.Data.DataColumn("MolePctN2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMolePctN2)
            Me.columnMolePctCO2 = New Global.System.Data.DataColumn("MolePctCO2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMolePctCO2)
            Me.columnMolePctH2S = New Global.System.Data.DataColumn("MolePctH2S", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMolePctH2S)
            Me.columnBTU = New Global.System.Data.DataColumn("BTU", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTU)
            Me.columnLeaseNotes = New Global.System.Data.DataColumn("LeaseNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseNotes)
            Me.columnPumperNo = New Global.System.Data.DataColumn("PumperNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumperNo)
            Me.columnSortOrder = New Global.System.Data.DataColumn("SortOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortOrder)
            Me.columnModified = New Global.System.Data.DataColumn("Modified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModified)
            Me.columnUser = New Global.System.Data.DataColumn("User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser)
            Me.columnPumperName = New Global.System.Data.DataColumn("PumperName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumperName)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnPropertyNumber1 = New Global.System.Data.DataColumn("PropertyNumber1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyNumber1)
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
            Me.columnStatus1 = New Global.System.Data.DataColumn("Status1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus1)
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
            Me.columnProducingMethod1 = New Global.System.Data.DataColumn("ProducingMethod1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducingMethod1)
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
            Me.columnModified1 = New Global.System.Data.DataColumn("Modified1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModified1)
            Me.columnUser1 = New Global.System.Data.DataColumn("User1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser1)
            Me.columnTubeDia = New Global.System.Data.DataColumn("TubeDia", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTubeDia)
            Me.columnGasPlateSize1 = New Global.System.Data.DataColumn("GasPlateSize1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasPlateSize1)
            Me.columnTankNo = New Global.System.Data.DataColumn("TankNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankNo)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnGaugeNotes = New Global.System.Data.DataColumn("GaugeNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaugeNotes)
            Me.columnTankNumber = New Global.System.Data.DataColumn("TankNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankNumber)
            Me.columnTicketNumber = New Global.System.Data.DataColumn("TicketNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketNumber)
            Me.columnDispositionCode = New Global.System.Data.DataColumn("DispositionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispositionCode)
            Me.columnTicketType = New Global.System.Data.DataColumn("TicketType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketType)
            Me.columnOpenGauge = New Global.System.Data.DataColumn("OpenGauge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenGauge)
            Me.columnCloseGauge = New Global.System.Data.DataColumn("CloseGauge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseGauge)
            Me.columnBbls = New Global.System.Data.DataColumn("Bbls", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBbls)
            Me.columnOilStockPrevMonth = New Global.System.Data.DataColumn("OilStockPrevMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilStockPrevMonth)
            Me.columnPropertyNumber.ReadOnly = true
            Me.columnPropertyNumber.MaxLength = 15
            Me.columnLeaseName.ReadOnly = true
            Me.columnLeaseName.MaxLength = 40
            Me.columnField.ReadOnly = true
            Me.columnField.MaxLength = 50
            Me.columnLocation.ReadOnly = true
            Me.columnLocation.MaxLength = 50
            Me.columnCounty.ReadOnly = true
            Me.columnCounty.MaxLength = 25
            Me.columnState.ReadOnly = true
            Me.columnState.MaxLength = 10
            Me.columnZone.ReadOnly = true
            Me.columnZone.MaxLength = 50
            Me.columnOperator.ReadOnly = true
            Me.columnOperator.MaxLength = 50
            Me.columnOilPurchaser.ReadOnly = true
            Me.columnOilPurchaser.MaxLength = 30
            Me.columnGasPurchaser.ReadOnly = true
            Me.columnGasPurchaser.MaxLength = 30
            Me.columnProducingMethod.ReadOnly = true
            Me.columnProducingMethod.MaxLength = 15
            Me.columnStatus.ReadOnly = true
            Me.columnStatus.MaxLength = 15
            Me.columnDirections.ReadOnly = true
            Me.columnDirections.MaxLength = 255
            Me.columnCentralLease.ReadOnly = true
            Me.columnCentralLease.MaxLength = 15
            Me.columnSpecificGravity.ReadOnly = true
            Me.columnMolePctN2.ReadOnly = true
            Me.columnMolePctCO2.ReadOnly = true
            Me.columnMolePctH2S.ReadOnly = true
            Me.columnBTU.ReadOnly = true
            Me.columnLeaseNotes.ReadOnly = true
            Me.columnLeaseNotes.MaxLength = 2000
            Me.columnPumperNo.ReadOnly = true
            Me.columnSortOrder.ReadOnly = true
            Me.columnModified.ReadOnly = true
            Me.columnUser.ReadOnly = true
            Me.columnUser.MaxLength = 20
            Me.columnPumperName.ReadOnly = true
            Me.columnPumperName.MaxLength = 50
            Me.columnCompany.ReadOnly = true
            Me.columnCompany.MaxLength = 50
            Me.columnPropertyNumber1.ReadOnly = true
            Me.columnPropertyNumber1.MaxLength = 15
            Me.columnDate.ReadOnly = true
            Me.columnGasProduction.ReadOnly = true
            Me.columnOilProduction.ReadOnly = true
            Me.columnWaterProduction.ReadOnly = true
            Me.columnHoursProduced.ReadOnly = true
            Me.columnSalesTime.ReadOnly = true
            Me.columnChokeSize.ReadOnly = true
            Me.columnTubingPressure.ReadOnly = true
            Me.columnCasingPressure.ReadOnly = true
            Me.columnLinePressure.ReadOnly = true
            Me.columnComments.ReadOnly = true
            Me.columnComments.MaxLength = 255
            Me.columnSource.ReadOnly = true
            Me.columnSource.MaxLength = 50
            Me.columnStatus1.ReadOnly = true
            Me.columnStatus1.MaxLength = 15
            Me.columnTankGauge1.ReadOnly = true
            Me.columnTankGauge1.MaxLength = 15
            Me.columnTankGauge2.ReadOnly = true
            Me.columnTankGauge2.MaxLength = 15
            Me.columnTankGauge3.ReadOnly = true
            Me.columnTankGauge3.MaxLength = 15
            Me.columnTankGauge4.ReadOnly = true
            Me.columnTankGauge4.MaxLength = 15
            Me.columnTankGauge5.ReadOnly = true
            Me.columnTankGauge5.MaxLength = 15
            Me.columnTankGauge6.ReadOnly = true
            Me.columnTankGauge6.MaxLength = 15
            Me.columnTankGauge7.ReadOnly = true
            Me.columnTankGauge7.MaxLength = 15
            Me.columnTankGauge8.ReadOnly = true
            Me.columnTankGauge8.MaxLength = 15
            Me.columnTankGauge9.ReadOnly = true
            Me.columnTankGauge9.MaxLength = 15
            Me.columnTankGauge10.ReadOnly = true
            Me.columnTankGauge10.MaxLength = 15
            Me.columnTankGauge11.ReadOnly = true
            Me.columnTankGauge11.MaxLength = 15
            Me.columnTankGauge12.ReadOnly = true
            Me.columnTankGauge12.MaxLength = 15
            Me.columnOilSales.ReadOnly = true
            Me.columnWaterDisposition.ReadOnly = true
            Me.columnProducingMethod1.ReadOnly = true
            Me.columnProducingMethod1.MaxLength = 15
            Me.columnShutInPressure.ReadOnly = true
            Me.columnShutInHours.ReadOnly = true
            Me.columnCheckMeterGasProduction.ReadOnly = true
            Me.columnOilStock.ReadOnly = true
            Me.columnWaterStock.ReadOnly = true
            Me.columnCheckOilProduction.ReadOnly = true
            Me.columnCheckWaterProduction.ReadOnly = true
            Me.columnGasPlateSize.ReadOnly = true
            Me.columnGasChartType.ReadOnly = true
            Me.columnGasChartType.MaxLength = 15
            Me.columnGasCoefficient.ReadOnly = true
            Me.columnGasCum.ReadOnly = true
            Me.columnGasTemperature.ReadOnly = true
            Me.columnGasDifferential.ReadOnly = true
            Me.columnReason1.ReadOnly = true
            Me.columnReason1.MaxLength = 15
            Me.columnReason2.ReadOnly = true
            Me.columnReason2.MaxLength = 15
            Me.columnModified1.ReadOnly = true
            Me.columnUser1.ReadOnly = true
            Me.columnUser1.MaxLength = 20
            Me.columnTubeDia.ReadOnly = true
            Me.columnGasPlateSize1.ReadOnly = true
            Me.columnTankNo.ReadOnly = true
            Me.columnDescription.ReadOnly = true
            Me.columnDescription.MaxLength = 150
            Me.columnGaugeNotes.ReadOnly = true
            Me.columnGaugeNotes.MaxLength = 255
            Me.columnTankNumber.ReadOnly = true
            Me.columnTicketNumber.ReadOnly = true
            Me.columnTicketNumber.MaxLength = 10
            Me.columnDispositionCode.ReadOnly = true
            Me.columnDispositionCode.MaxLength = 15
            Me.columnTicketType.ReadOnly = true
            Me.columnTicketType.MaxLength = 15
            Me.columnOpenGauge.ReadOnly = true
            Me.columnOpenGauge.MaxLength = 10
            Me.columnCloseGauge.ReadOnly = true
            Me.columnCloseGauge.MaxLength = 10
            Me.columnBbls.ReadOnly = true
            Me.columnOilStockPrevMonth.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRptDailyMonthlyGaugeSheetRow() As RptDailyMonthlyGaugeSheetRow
            Return CType(Me.NewRow,RptDailyMonthlyGaugeSheetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RptDailyMonthlyGaugeSheetRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RptDailyMonthlyGaugeSheetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RptDailyMonthlyGaugeSheetRowChanged(Me, New RptDailyMonthlyGaugeSheetRowChangeEvent(CType(e.Row,RptDailyMonthlyGaugeSheetRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RptDailyMonthlyGaugeSheetRowChanging(Me, New RptDailyMonthlyGaugeSheetRowChangeEvent(CType(e.Row,RptDailyMonthlyGaugeSheetRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RptDailyMonthlyGaugeSheetRowDeleted(Me, New RptDailyMonthlyGaugeSheetRowChangeEvent(CType(e.Row,RptDailyMonthlyGaugeSheetRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RptDailyMonthlyGaugeSheetRowDeleting(Me, New RptDailyMonthlyGaugeSheetRowChangeEvent(CType(e.Row,RptDailyMonthlyGaugeSheetRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRptDailyMonthlyGaugeSheetRow(ByVal row As RptDailyMonthlyGaugeSheetRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSWinPumperPalReports = New DSWinPumperPalReports()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RptDailyMonthlyGaugeSheetDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
