Partial Public Class dsPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GaugeSheetDataTable
        Inherits Global.System.Data.TypedTableBase(Of GaugeSheetRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GrossBblsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossBbls
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GaugeSheetRow
            Get
                Return CType(Me.Rows(index),GaugeSheetRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GaugeSheetRowChanging As GaugeSheetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GaugeSheetRowChanged As GaugeSheetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GaugeSheetRowDeleting As GaugeSheetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GaugeSheetRowDeleted As GaugeSheetRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGaugeSheetRow(ByVal row As GaugeSheetRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGaugeSheetRow( _
                    ByVal Page As Integer,  _
                    ByVal PageRow As Integer,  _
                    ByVal DayRow As Integer,  _
                    ByVal Day As Integer,  _
                    ByVal parentLeaseRowByrelLease_GaugeSheet As LeaseRow,  _
                    ByVal _Date As Date,  _
                    ByVal GasProduction As Double,  _
                    ByVal OilProduction As Double,  _
                    ByVal WaterProduction As Double,  _
                    ByVal HoursProduced As Single,  _
                    ByVal SalesTime As Single,  _
                    ByVal ChokeSize As Single,  _
                    ByVal TubingPressure As Single,  _
                    ByVal CasingPressure As Single,  _
                    ByVal LinePressure As Single,  _
                    ByVal Comments As String,  _
                    ByVal Source As String,  _
                    ByVal Status As String,  _
                    ByVal TankGauge1 As String,  _
                    ByVal TankGauge2 As String,  _
                    ByVal TankGauge3 As String,  _
                    ByVal TankGauge4 As String,  _
                    ByVal TankGauge5 As String,  _
                    ByVal TankGauge6 As String,  _
                    ByVal TankGauge7 As String,  _
                    ByVal TankGauge8 As String,  _
                    ByVal TankGauge9 As String,  _
                    ByVal TankGauge10 As String,  _
                    ByVal TankGauge11 As String,  _
                    ByVal TankGauge12 As String,  _
                    ByVal OilSales As Double,  _
                    ByVal WaterDisposition As Double,  _
                    ByVal ProducingMethod As String,  _
                    ByVal ShutInPressure As Single,  _
                    ByVal ShutInHours As Single,  _
                    ByVal CheckMeterGasProduction As Double,  _
                    ByVal OilStock As Double,  _
                    ByVal WaterStock As Double,  _
                    ByVal CheckOilProduction As Double,  _
                    ByVal CheckWaterProduction As Double,  _
                    ByVal GasPlateSize As Single,  _
                    ByVal GasChartType As String,  _
                    ByVal GasCoefficient As Single,  _
                    ByVal GasCum As Double,  _
                    ByVal GasTemperature As Single,  _
                    ByVal GasDifferential As Single,  _
                    ByVal Reason1 As String,  _
                    ByVal Reason2 As String,  _
                    ByVal Modified As Date,  _
                    ByVal User As String,  _
                    ByVal DownTimeHours As Single,  _
                    ByVal WaterDrawoff As Double,  _
                    ByVal OilAdjustment As Double,  _
                    ByVal OilTransferOn As Double,  _
                    ByVal WaterTransferOn As Double,  _
                    ByVal TestDate As Date,  _
                    ByVal StatusDate As Date,  _
                    ByVal ProcessingStatus As String,  _
                    ByVal ProcessingMessage As String,  _
                    ByVal CalcGas As Boolean,  _
                    ByVal FuelGas As Single,  _
                    ByVal GasStaticRoots As Single,  _
                    ByVal GasDifferentialRoots As Single,  _
                    ByVal PumpingUnitDowntime As Single,  _
                    ByVal PumpingUnitReason As String,  _
                    ByVal TkNo As String,  _
                    ByVal TicketNo As String,  _
                    ByVal Open As String,  _
                    ByVal Close As String,  _
                    ByVal GrossBbls As Single) As GaugeSheetRow
            Dim rowGaugeSheetRow As GaugeSheetRow = CType(Me.NewRow,GaugeSheetRow)
            Dim columnValuesArray() As Object = New Object() {Page, PageRow, DayRow, Day, Nothing, _Date, GasProduction, OilProduction, WaterProduction, HoursProduced, SalesTime, ChokeSize, TubingPressure, CasingPressure, LinePressure, Comments, Source, Status, TankGauge1, TankGauge2, TankGauge3, TankGauge4, TankGauge5, TankGauge6, TankGauge7, TankGauge8, TankGauge9, TankGauge10, TankGauge11, TankGauge12, OilSales, WaterDisposition, ProducingMethod, ShutInPressure, ShutInHours, CheckMeterGasProduction, OilStock, WaterStock, CheckOilProduction, CheckWaterProduction, GasPlateSize, GasChartType, GasCoefficient, GasCum, GasTemperature, GasDifferential, Reason1, Reason2, Modified, User, DownTimeHours, WaterDrawoff, OilAdjustment, OilTransferOn, WaterTransferOn, TestDate, StatusDate, ProcessingStatus, ProcessingMessage, CalcGas, FuelGas, GasStaticRoots, GasDifferentialRoots, PumpingUnitDowntime, PumpingUnitReason, TkNo, TicketNo, Open, Close, GrossBbls}
            If (Not (parentLeaseRowByrelLease_GaugeSheet) Is Nothing) Then
                columnValuesArray(4) = parentLeaseRowByrelLease_GaugeSheet(0)
            End If
            rowGaugeSheetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGaugeSheetRow)
            Return rowGaugeSheetRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPropertyNumberPagePageRow(ByVal PropertyNumber As String, ByVal Page As Integer, ByVal PageRow As Integer) As GaugeSheetRow
            Return CType(Me.Rows.Find(New Object() {PropertyNumber, Page, PageRow}),GaugeSheetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GaugeSheetDataTable = CType(MyBase.Clone,GaugeSheetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GaugeSheetDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPage = MyBase.Columns("Page")
            Me.columnPageRow = MyBase.Columns("PageRow")
            Me.columnDayRow = MyBase.Columns("DayRow")
            Me.columnDay = MyBase.Columns("Day")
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
            Me.columnTkNo = MyBase.Columns("TkNo")
            Me.columnTicketNo = MyBase.Columns("TicketNo")
            Me.columnOpen = MyBase.Columns("Open")
            Me.columnClose = MyBase.Columns("Close")
            Me.columnGrossBbls = MyBase.Columns("GrossBbls")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPage = New Global.System.Data.DataColumn("Page", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPage)
            Me.columnPageRow = New Global.System.Data.DataColumn("PageRow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageRow)
            Me.columnDayRow = New Global.System.Data.DataColumn("DayRow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayRow)
            Me.columnDay = New Global.System.Data.DataColumn("Day", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay)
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
            Me.columnTkNo = New Global.System.Data.DataColumn("TkNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTkNo)
            Me.columnTicketNo = New Global.System.Data.DataColumn("TicketNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketNo)
            Me.columnOpen = New Global.System.Data.DataColumn("Open", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpen)
            Me.columnClose = New Global.System.Data.DataColumn("Close", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClose)
            Me.columnGrossBbls = New Global.System.Data.DataColumn("GrossBbls", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossBbls)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPropertyNumber, Me.columnPage, Me.columnPageRow}, true))
            Me.columnPage.AllowDBNull = false
            Me.columnPageRow.AllowDBNull = false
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
        Public Function NewGaugeSheetRow() As GaugeSheetRow
            Return CType(Me.NewRow,GaugeSheetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GaugeSheetRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GaugeSheetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GaugeSheetRowChanged(Me, New GaugeSheetRowChangeEvent(CType(e.Row,GaugeSheetRow), e.Action))
        End Sub
        
    End Class
    
End Class
