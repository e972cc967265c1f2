Option Strict Off
Option Explicit On

Partial Public Class dsPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GaugeSheetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterStock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.WaterStockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterStock' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.WaterStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckOilProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.CheckOilProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckOilProduction' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.CheckOilProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckWaterProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.CheckWaterProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckWaterProduction' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.CheckWaterProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasPlateSize() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.GasPlateSizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasPlateSize' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.GasPlateSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasChartType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.GasChartTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasChartType' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.GasChartTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasCoefficient() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.GasCoefficientColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasCoefficient' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.GasCoefficientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasCum() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.GasCumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasCum' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.GasCumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasTemperature() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.GasTemperatureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasTemperature' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.GasTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasDifferential() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.GasDifferentialColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasDifferential' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.GasDifferentialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reason1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.Reason1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reason1' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.Reason1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reason2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.Reason2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reason2' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.Reason2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.ModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DownTimeHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.DownTimeHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownTimeHours' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.DownTimeHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterDrawoff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.WaterDrawoffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterDrawoff' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.WaterDrawoffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilAdjustment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.OilAdjustmentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilAdjustment' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.OilAdjustmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilTransferOn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.OilTransferOnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilTransferOn' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.OilTransferOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterTransferOn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.WaterTransferOnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterTransferOn' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.WaterTransferOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatusDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.StatusDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusDate' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.StatusDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProcessingStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.ProcessingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessingStatus' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.ProcessingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProcessingMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.ProcessingMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessingMessage' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.ProcessingMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CalcGas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.CalcGasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcGas' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.CalcGasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FuelGas() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.FuelGasColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FuelGas' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.FuelGasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasStaticRoots() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.GasStaticRootsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasStaticRoots' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.GasStaticRootsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasDifferentialRoots() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.GasDifferentialRootsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasDifferentialRoots' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.GasDifferentialRootsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDowntime() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.PumpingUnitDowntimeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDowntime' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.PumpingUnitDowntimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.PumpingUnitReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitReason' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.PumpingUnitReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TkNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TkNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TkNo' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TkNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TicketNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketNo' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TicketNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Open() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.OpenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Open' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.OpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Close() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.CloseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Close' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.CloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrossBbls() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.GrossBblsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossBbls' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.GrossBblsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaseRow() As LeaseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("relLease_GaugeSheet")),LeaseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("relLease_GaugeSheet"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDayRowNull() As Boolean
            Return Me.IsNull(Me.tableGaugeSheet.DayRowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDayRowNull()
            Me(Me.tableGaugeSheet.DayRowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDayNull() As Boolean
            Return Me.IsNull(Me.tableGaugeSheet.DayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDayNull()
            Me(Me.tableGaugeSheet.DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGasProductionNull() As Boolean
            Return Me.IsNull(Me.tableGaugeSheet.GasProductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGasProductionNull()
            Me(Me.tableGaugeSheet.GasProductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOilProductionNull() As Boolean
            Return Me.IsNull(Me.tableGaugeSheet.OilProductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOilProductionNull()
            Me(Me.tableGaugeSheet.OilProductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaterProductionNull() As Boolean
            Return Me.IsNull(Me.tableGaugeSheet.WaterProductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaterProductionNull()
            Me(Me.tableGaugeSheet.WaterProductionColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
