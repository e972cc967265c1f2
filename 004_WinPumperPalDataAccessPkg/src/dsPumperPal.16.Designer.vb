Partial Public Class dsPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Lease2Row
        Inherits Global.System.Data.DataRow
        
        Private tableLease2 As Lease2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CentralLeaseName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLease2.CentralLeaseNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentralLeaseName' in table 'Lease2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLease2.CentralLeaseNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaseRow() As LeaseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("relLease_Lease2")),LeaseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("relLease_Lease2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCentralLeaseNameNull() As Boolean
            Return Me.IsNull(Me.tableLease2.CentralLeaseNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCentralLeaseNameNull()
            Me(Me.tableLease2.CentralLeaseNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GaugeSheetRow
        Inherits Global.System.Data.DataRow
        
        Private tableGaugeSheet As GaugeSheetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGaugeSheet = CType(Me.Table,GaugeSheetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Page() As Integer
            Get
                Return CType(Me(Me.tableGaugeSheet.PageColumn),Integer)
            End Get
            Set
                Me(Me.tableGaugeSheet.PageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PageRow() As Integer
            Get
                Return CType(Me(Me.tableGaugeSheet.PageRowColumn),Integer)
            End Get
            Set
                Me(Me.tableGaugeSheet.PageRowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DayRow() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.DayRowColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayRow' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.DayRowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Day() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.DayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Day' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyNumber() As String
            Get
                Return CType(Me(Me.tableGaugeSheet.PropertyNumberColumn),String)
            End Get
            Set
                Me(Me.tableGaugeSheet.PropertyNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tableGaugeSheet.DateColumn),Date)
            End Get
            Set
                Me(Me.tableGaugeSheet.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.GasProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasProduction' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.GasProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.OilProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilProduction' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.OilProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.WaterProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterProduction' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.WaterProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursProduced() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.HoursProducedColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoursProduced' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.HoursProducedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalesTime() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.SalesTimeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesTime' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.SalesTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChokeSize() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.ChokeSizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChokeSize' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.ChokeSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TubingPressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TubingPressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TubingPressure' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TubingPressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CasingPressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.CasingPressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CasingPressure' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.CasingPressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinePressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.LinePressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinePressure' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.LinePressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Source() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.SourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Source' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.SourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TankGauge1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge1' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TankGauge1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TankGauge2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge2' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TankGauge2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TankGauge3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge3' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TankGauge3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge4() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TankGauge4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge4' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TankGauge4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge5() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TankGauge5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge5' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TankGauge5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge6() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TankGauge6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge6' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TankGauge6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge7() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TankGauge7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge7' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TankGauge7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge8() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TankGauge8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge8' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TankGauge8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge9() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TankGauge9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge9' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TankGauge9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge10() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TankGauge10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge10' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TankGauge10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge11() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TankGauge11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge11' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TankGauge11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge12() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.TankGauge12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge12' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.TankGauge12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilSales() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.OilSalesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilSales' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.OilSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterDisposition() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.WaterDispositionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterDisposition' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.WaterDispositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProducingMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.ProducingMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProducingMethod' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.ProducingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShutInPressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.ShutInPressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShutInPressure' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.ShutInPressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShutInHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.ShutInHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShutInHours' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.ShutInHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckMeterGasProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.CheckMeterGasProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckMeterGasProduction' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.CheckMeterGasProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilStock() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGaugeSheet.OilStockColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilStock' in table 'GaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGaugeSheet.OilStockColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
