Option Strict Off
Option Explicit On

Partial Public Class dsPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DailyRow
        Inherits Global.System.Data.DataRow
        
        Private tableDaily As DailyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tableDaily.DateColumn),Date)
            End Get
            Set
                Me(Me.tableDaily.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasProduction' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.OilProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilProduction' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.OilProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.WaterProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterProduction' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.WaterProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursProduced() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.HoursProducedColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoursProduced' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.HoursProducedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalesTime() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.SalesTimeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesTime' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.SalesTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChokeSize() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.ChokeSizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChokeSize' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.ChokeSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TubingPressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TubingPressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TubingPressure' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TubingPressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CasingPressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.CasingPressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CasingPressure' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.CasingPressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinePressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.LinePressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinePressure' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.LinePressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Source() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.SourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Source' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.SourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TankGauge1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge1' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TankGauge1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TankGauge2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge2' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TankGauge2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TankGauge3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge3' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TankGauge3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TankGauge4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge4' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TankGauge4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TankGauge5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge5' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TankGauge5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TankGauge6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge6' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TankGauge6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TankGauge7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge7' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TankGauge7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TankGauge8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge8' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TankGauge8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TankGauge9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge9' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TankGauge9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TankGauge10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge10' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TankGauge10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge11() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TankGauge11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge11' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TankGauge11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge12() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TankGauge12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge12' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TankGauge12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilSales() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.OilSalesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilSales' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.OilSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterDisposition() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.WaterDispositionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterDisposition' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.WaterDispositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProducingMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.ProducingMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProducingMethod' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.ProducingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShutInPressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.ShutInPressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShutInPressure' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.ShutInPressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShutInHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.ShutInHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShutInHours' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.ShutInHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckMeterGasProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.CheckMeterGasProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckMeterGasProduction' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.CheckMeterGasProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilStock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.OilStockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilStock' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.OilStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterStock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.WaterStockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterStock' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.WaterStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckOilProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.CheckOilProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckOilProduction' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.CheckOilProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckWaterProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.CheckWaterProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckWaterProduction' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.CheckWaterProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasPlateSize() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasPlateSizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasPlateSize' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasPlateSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasChartType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasChartTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasChartType' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasChartTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasCoefficient() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasCoefficientColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasCoefficient' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasCoefficientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasCum() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasCumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasCum' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasCumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasTemperature() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasTemperatureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasTemperature' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasTemperatureColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
