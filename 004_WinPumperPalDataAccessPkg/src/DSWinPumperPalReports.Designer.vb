Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPalReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RptDailyMonthlyGaugeSheetDataTable
        Inherits Global.System.Data.TypedTableBase(Of RptDailyMonthlyGaugeSheetRow)
        
        Private columnPropertyNumber As Global.System.Data.DataColumn
        
        Private columnLeaseName As Global.System.Data.DataColumn
        
        Private columnField As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnCounty As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnZone As Global.System.Data.DataColumn
        
        Private columnOperator As Global.System.Data.DataColumn
        
        Private columnOilPurchaser As Global.System.Data.DataColumn
        
        Private columnGasPurchaser As Global.System.Data.DataColumn
        
        Private columnProducingMethod As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnDirections As Global.System.Data.DataColumn
        
        Private columnCentralLease As Global.System.Data.DataColumn
        
        Private columnSpecificGravity As Global.System.Data.DataColumn
        
        Private columnMolePctN2 As Global.System.Data.DataColumn
        
        Private columnMolePctCO2 As Global.System.Data.DataColumn
        
        Private columnMolePctH2S As Global.System.Data.DataColumn
        
        Private columnBTU As Global.System.Data.DataColumn
        
        Private columnLeaseNotes As Global.System.Data.DataColumn
        
        Private columnPumperNo As Global.System.Data.DataColumn
        
        Private columnSortOrder As Global.System.Data.DataColumn
        
        Private columnModified As Global.System.Data.DataColumn
        
        Private columnUser As Global.System.Data.DataColumn
        
        Private columnPumperName As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnPropertyNumber1 As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnGasProduction As Global.System.Data.DataColumn
        
        Private columnOilProduction As Global.System.Data.DataColumn
        
        Private columnWaterProduction As Global.System.Data.DataColumn
        
        Private columnHoursProduced As Global.System.Data.DataColumn
        
        Private columnSalesTime As Global.System.Data.DataColumn
        
        Private columnChokeSize As Global.System.Data.DataColumn
        
        Private columnTubingPressure As Global.System.Data.DataColumn
        
        Private columnCasingPressure As Global.System.Data.DataColumn
        
        Private columnLinePressure As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnSource As Global.System.Data.DataColumn
        
        Private columnStatus1 As Global.System.Data.DataColumn
        
        Private columnTankGauge1 As Global.System.Data.DataColumn
        
        Private columnTankGauge2 As Global.System.Data.DataColumn
        
        Private columnTankGauge3 As Global.System.Data.DataColumn
        
        Private columnTankGauge4 As Global.System.Data.DataColumn
        
        Private columnTankGauge5 As Global.System.Data.DataColumn
        
        Private columnTankGauge6 As Global.System.Data.DataColumn
        
        Private columnTankGauge7 As Global.System.Data.DataColumn
        
        Private columnTankGauge8 As Global.System.Data.DataColumn
        
        Private columnTankGauge9 As Global.System.Data.DataColumn
        
        Private columnTankGauge10 As Global.System.Data.DataColumn
        
        Private columnTankGauge11 As Global.System.Data.DataColumn
        
        Private columnTankGauge12 As Global.System.Data.DataColumn
        
        Private columnOilSales As Global.System.Data.DataColumn
        
        Private columnWaterDisposition As Global.System.Data.DataColumn
        
        Private columnProducingMethod1 As Global.System.Data.DataColumn
        
        Private columnShutInPressure As Global.System.Data.DataColumn
        
        Private columnShutInHours As Global.System.Data.DataColumn
        
        Private columnCheckMeterGasProduction As Global.System.Data.DataColumn
        
        Private columnOilStock As Global.System.Data.DataColumn
        
        Private columnWaterStock As Global.System.Data.DataColumn
        
        Private columnCheckOilProduction As Global.System.Data.DataColumn
        
        Private columnCheckWaterProduction As Global.System.Data.DataColumn
        
        Private columnGasPlateSize As Global.System.Data.DataColumn
        
        Private columnGasChartType As Global.System.Data.DataColumn
        
        Private columnGasCoefficient As Global.System.Data.DataColumn
        
        Private columnGasCum As Global.System.Data.DataColumn
        
        Private columnGasTemperature As Global.System.Data.DataColumn
        
        Private columnGasDifferential As Global.System.Data.DataColumn
        
        Private columnReason1 As Global.System.Data.DataColumn
        
        Private columnReason2 As Global.System.Data.DataColumn
        
        Private columnModified1 As Global.System.Data.DataColumn
        
        Private columnUser1 As Global.System.Data.DataColumn
        
        Private columnTubeDia As Global.System.Data.DataColumn
        
        Private columnGasPlateSize1 As Global.System.Data.DataColumn
        
        Private columnTankNo As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnGaugeNotes As Global.System.Data.DataColumn
        
        Private columnTankNumber As Global.System.Data.DataColumn
        
        Private columnTicketNumber As Global.System.Data.DataColumn
        
        Private columnDispositionCode As Global.System.Data.DataColumn
        
        Private columnTicketType As Global.System.Data.DataColumn
        
        Private columnOpenGauge As Global.System.Data.DataColumn
        
        Private columnCloseGauge As Global.System.Data.DataColumn
        
        Private columnBbls As Global.System.Data.DataColumn
        
        Private columnOilStockPrevMonth As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRptDailyMonthlyGaugeSheetRow( _
                    ByVal PropertyNumber As String,  _
                    ByVal LeaseName As String,  _
                    ByVal Field As String,  _
                    ByVal Location As String,  _
                    ByVal County As String,  _
                    ByVal State As String,  _
                    ByVal Zone As String,  _
                    ByVal _Operator As String,  _
                    ByVal OilPurchaser As String,  _
                    ByVal GasPurchaser As String,  _
                    ByVal ProducingMethod As String,  _
                    ByVal Status As String,  _
                    ByVal Directions As String,  _
                    ByVal CentralLease As String,  _
                    ByVal SpecificGravity As Single,  _
                    ByVal MolePctN2 As Single,  _
                    ByVal MolePctCO2 As Single,  _
                    ByVal MolePctH2S As Single,  _
                    ByVal BTU As Single,  _
                    ByVal LeaseNotes As String,  _
                    ByVal PumperNo As Integer,  _
                    ByVal SortOrder As Integer,  _
                    ByVal Modified As Date,  _
                    ByVal User As String,  _
                    ByVal PumperName As String,  _
                    ByVal Company As String,  _
                    ByVal PropertyNumber1 As String,  _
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
                    ByVal Status1 As String,  _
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
                    ByVal ProducingMethod1 As String,  _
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
                    ByVal Modified1 As Date,  _
                    ByVal User1 As String,  _
                    ByVal TubeDia As Single,  _
                    ByVal GasPlateSize1 As Single,  _
                    ByVal TankNo As Integer,  _
                    ByVal Description As String,  _
                    ByVal GaugeNotes As String,  _
                    ByVal TankNumber As Integer,  _
                    ByVal TicketNumber As String,  _
                    ByVal DispositionCode As String,  _
                    ByVal TicketType As String,  _
                    ByVal OpenGauge As String,  _
                    ByVal CloseGauge As String,  _
                    ByVal Bbls As Double,  _
                    ByVal OilStockPrevMonth As Integer) As RptDailyMonthlyGaugeSheetRow
            Dim rowRptDailyMonthlyGaugeSheetRow As RptDailyMonthlyGaugeSheetRow = CType(Me.NewRow,RptDailyMonthlyGaugeSheetRow)
            Dim columnValuesArray() As Object = New Object() {PropertyNumber, LeaseName, Field, Location, County, State, Zone, _Operator, OilPurchaser, GasPurchaser, ProducingMethod, Status, Directions, CentralLease, SpecificGravity, MolePctN2, MolePctCO2, MolePctH2S, BTU, LeaseNotes, PumperNo, SortOrder, Modified, User, PumperName, Company, PropertyNumber1, _Date, GasProduction, OilProduction, WaterProduction, HoursProduced, SalesTime, ChokeSize, TubingPressure, CasingPressure, LinePressure, Comments, Source, Status1, TankGauge1, TankGauge2, TankGauge3, TankGauge4, TankGauge5, TankGauge6, TankGauge7, TankGauge8, TankGauge9, TankGauge10, TankGauge11, TankGauge12, OilSales, WaterDisposition, ProducingMethod1, ShutInPressure, ShutInHours, CheckMeterGasProduction, OilStock, WaterStock, CheckOilProduction, CheckWaterProduction, GasPlateSize, GasChartType, GasCoefficient, GasCum, GasTemperature, GasDifferential, Reason1, Reason2, Modified1, User1, TubeDia, GasPlateSize1, TankNo, Description, GaugeNotes, TankNumber, TicketNumber, DispositionCode, TicketType, OpenGauge, CloseGauge, Bbls, OilStockPrevMonth}
            rowRptDailyMonthlyGaugeSheetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRptDailyMonthlyGaugeSheetRow)
            Return rowRptDailyMonthlyGaugeSheetRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RptDailyMonthlyGaugeSheetDataTable = CType(MyBase.Clone,RptDailyMonthlyGaugeSheetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RptDailyMonthlyGaugeSheetDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPropertyNumber = MyBase.Columns("PropertyNumber")
            Me.columnLeaseName = MyBase.Columns("LeaseName")
            Me.columnField = MyBase.Columns("Field")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnCounty = MyBase.Columns("County")
            Me.columnState = MyBase.Columns("State")
            Me.columnZone = MyBase.Columns("Zone")
            Me.columnOperator = MyBase.Columns("Operator")
            Me.columnOilPurchaser = MyBase.Columns("OilPurchaser")
            Me.columnGasPurchaser = MyBase.Columns("GasPurchaser")
            Me.columnProducingMethod = MyBase.Columns("ProducingMethod")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnDirections = MyBase.Columns("Directions")
            Me.columnCentralLease = MyBase.Columns("CentralLease")
            Me.columnSpecificGravity = MyBase.Columns("SpecificGravity")
            Me.columnMolePctN2 = MyBase.Columns("MolePctN2")
            Me.columnMolePctCO2 = MyBase.Columns("MolePctCO2")
            Me.columnMolePctH2S = MyBase.Columns("MolePctH2S")
            Me.columnBTU = MyBase.Columns("BTU")
            Me.columnLeaseNotes = MyBase.Columns("LeaseNotes")
            Me.columnPumperNo = MyBase.Columns("PumperNo")
            Me.columnSortOrder = MyBase.Columns("SortOrder")
            Me.columnModified = MyBase.Columns("Modified")
            Me.columnUser = MyBase.Columns("User")
            Me.columnPumperName = MyBase.Columns("PumperName")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnPropertyNumber1 = MyBase.Columns("PropertyNumber1")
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
            Me.columnStatus1 = MyBase.Columns("Status1")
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
            Me.columnProducingMethod1 = MyBase.Columns("ProducingMethod1")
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
            Me.columnModified1 = MyBase.Columns("Modified1")
            Me.columnUser1 = MyBase.Columns("User1")
            Me.columnTubeDia = MyBase.Columns("TubeDia")
            Me.columnGasPlateSize1 = MyBase.Columns("GasPlateSize1")
            Me.columnTankNo = MyBase.Columns("TankNo")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnGaugeNotes = MyBase.Columns("GaugeNotes")
            Me.columnTankNumber = MyBase.Columns("TankNumber")
            Me.columnTicketNumber = MyBase.Columns("TicketNumber")
            Me.columnDispositionCode = MyBase.Columns("DispositionCode")
            Me.columnTicketType = MyBase.Columns("TicketType")
            Me.columnOpenGauge = MyBase.Columns("OpenGauge")
            Me.columnCloseGauge = MyBase.Columns("CloseGauge")
            Me.columnBbls = MyBase.Columns("Bbls")
            Me.columnOilStockPrevMonth = MyBase.Columns("OilStockPrevMonth")
        End Sub
        
    End Class
    
End Class
