Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPalReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RptDailyMonthlyGaugeSheetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge3' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge4' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge5() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge5' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge6() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge6' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge7() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge7' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge8() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge8' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge9() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge9' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge10() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge10' in table 'RptDailyMonthlyGaugeSheet' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge11() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge11' in table 'RptDailyMonthlyGaugeSheet' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge12() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge12' in table 'RptDailyMonthlyGaugeSheet' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilSales() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.OilSalesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilSales' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.OilSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterDisposition() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.WaterDispositionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterDisposition' in table 'RptDailyMonthlyGaugeSheet' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.WaterDispositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProducingMethod1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.ProducingMethod1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProducingMethod1' in table 'RptDailyMonthlyGaugeSheet' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.ProducingMethod1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShutInPressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.ShutInPressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShutInPressure' in table 'RptDailyMonthlyGaugeSheet' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.ShutInPressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShutInHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.ShutInHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShutInHours' in table 'RptDailyMonthlyGaugeSheet' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.ShutInHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckMeterGasProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.CheckMeterGasProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckMeterGasProduction' in table 'RptDailyMonthlyGaugeShe"& _ 
                            "et' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.CheckMeterGasProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilStock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.OilStockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilStock' in table 'RptDailyMonthlyGaugeSheet' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.OilStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterStock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.WaterStockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterStock' in table 'RptDailyMonthlyGaugeSheet' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.WaterStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckOilProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.CheckOilProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckOilProduction' in table 'RptDailyMonthlyGaugeSheet' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.CheckOilProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckWaterProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.CheckWaterProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckWaterProduction' in table 'RptDailyMonthlyGaugeSheet'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.CheckWaterProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasPlateSize() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.GasPlateSizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasPlateSize' in table 'RptDailyMonthlyGaugeSheet' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.GasPlateSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasChartType() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.GasChartTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasChartType' in table 'RptDailyMonthlyGaugeSheet' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.GasChartTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasCoefficient() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.GasCoefficientColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasCoefficient' in table 'RptDailyMonthlyGaugeSheet' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.GasCoefficientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasCum() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.GasCumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasCum' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.GasCumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasTemperature() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.GasTemperatureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasTemperature' in table 'RptDailyMonthlyGaugeSheet' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.GasTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasDifferential() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.GasDifferentialColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasDifferential' in table 'RptDailyMonthlyGaugeSheet' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.GasDifferentialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reason1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.Reason1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reason1' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.Reason1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reason2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.Reason2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reason2' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.Reason2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.Modified1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified1' in table 'RptDailyMonthlyGaugeSheet' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.Modified1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.User1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User1' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.User1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TubeDia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TubeDiaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TubeDia' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TubeDiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasPlateSize1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.GasPlateSize1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasPlateSize1' in table 'RptDailyMonthlyGaugeSheet' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.GasPlateSize1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankNo' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'RptDailyMonthlyGaugeSheet' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GaugeNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.GaugeNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GaugeNotes' in table 'RptDailyMonthlyGaugeSheet' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.GaugeNotesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
