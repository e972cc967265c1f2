Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPalReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RptDailyMonthlyGaugeSheetRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTankNoNull()
            Me(Me.tableRptDailyMonthlyGaugeSheet.TankNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableRptDailyMonthlyGaugeSheet.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableRptDailyMonthlyGaugeSheet.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGaugeNotesNull() As Boolean
            Return Me.IsNull(Me.tableRptDailyMonthlyGaugeSheet.GaugeNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGaugeNotesNull()
            Me(Me.tableRptDailyMonthlyGaugeSheet.GaugeNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTankNumberNull() As Boolean
            Return Me.IsNull(Me.tableRptDailyMonthlyGaugeSheet.TankNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTankNumberNull()
            Me(Me.tableRptDailyMonthlyGaugeSheet.TankNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTicketNumberNull() As Boolean
            Return Me.IsNull(Me.tableRptDailyMonthlyGaugeSheet.TicketNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTicketNumberNull()
            Me(Me.tableRptDailyMonthlyGaugeSheet.TicketNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDispositionCodeNull() As Boolean
            Return Me.IsNull(Me.tableRptDailyMonthlyGaugeSheet.DispositionCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDispositionCodeNull()
            Me(Me.tableRptDailyMonthlyGaugeSheet.DispositionCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTicketTypeNull() As Boolean
            Return Me.IsNull(Me.tableRptDailyMonthlyGaugeSheet.TicketTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTicketTypeNull()
            Me(Me.tableRptDailyMonthlyGaugeSheet.TicketTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOpenGaugeNull() As Boolean
            Return Me.IsNull(Me.tableRptDailyMonthlyGaugeSheet.OpenGaugeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOpenGaugeNull()
            Me(Me.tableRptDailyMonthlyGaugeSheet.OpenGaugeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCloseGaugeNull() As Boolean
            Return Me.IsNull(Me.tableRptDailyMonthlyGaugeSheet.CloseGaugeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCloseGaugeNull()
            Me(Me.tableRptDailyMonthlyGaugeSheet.CloseGaugeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBblsNull() As Boolean
            Return Me.IsNull(Me.tableRptDailyMonthlyGaugeSheet.BblsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBblsNull()
            Me(Me.tableRptDailyMonthlyGaugeSheet.BblsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOilStockPrevMonthNull() As Boolean
            Return Me.IsNull(Me.tableRptDailyMonthlyGaugeSheet.OilStockPrevMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOilStockPrevMonthNull()
            Me(Me.tableRptDailyMonthlyGaugeSheet.OilStockPrevMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RptLeaseDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableRptLeaseDetails As RptLeaseDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRptLeaseDetails = CType(Me.Table,RptLeaseDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaseName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.LeaseNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaseName' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.LeaseNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.PropertyNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropertyNumber' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.PropertyNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.GasProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasProduction' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.GasProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.OilProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilProduction' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.OilProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.WaterProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterProduction' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.WaterProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursProduced() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.HoursProducedColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoursProduced' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.HoursProducedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalesTime() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.SalesTimeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesTime' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.SalesTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChokeSize() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.ChokeSizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChokeSize' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.ChokeSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TubingPressure() As Single
            Get
                Try
                    Return CType(Me(Me.tableRptLeaseDetails.TubingPressureColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TubingPressure' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableRptLeaseDetails.TubingPressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CasingPressure() As Single
            Get
                Try
                    Return CType(Me(Me.tableRptLeaseDetails.CasingPressureColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CasingPressure' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableRptLeaseDetails.CasingPressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinePressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.LinePressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinePressure' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.LinePressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments() As String
            Get
                Try
                    Return CType(Me(Me.tableRptLeaseDetails.CommentsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRptLeaseDetails.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Source() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.SourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Source' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.SourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.TankGauge1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge1' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.TankGauge1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge2() As String
            Get
                Try
                    Return CType(Me(Me.tableRptLeaseDetails.TankGauge2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge2' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRptLeaseDetails.TankGauge2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge3() As String
            Get
                Try
                    Return CType(Me(Me.tableRptLeaseDetails.TankGauge3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge3' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRptLeaseDetails.TankGauge3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge4() As String
            Get
                Try
                    Return CType(Me(Me.tableRptLeaseDetails.TankGauge4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge4' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRptLeaseDetails.TankGauge4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge5() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.TankGauge5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge5' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.TankGauge5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge6() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.TankGauge6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge6' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.TankGauge6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge7() As String
            Get
                Try
                    Return CType(Me(Me.tableRptLeaseDetails.TankGauge7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge7' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRptLeaseDetails.TankGauge7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge8() As String
            Get
                Try
                    Return CType(Me(Me.tableRptLeaseDetails.TankGauge8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge8' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRptLeaseDetails.TankGauge8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge9() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptLeaseDetails.TankGauge9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge9' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptLeaseDetails.TankGauge9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge10() As String
            Get
                Try
                    Return CType(Me(Me.tableRptLeaseDetails.TankGauge10Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge10' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRptLeaseDetails.TankGauge10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge11() As String
            Get
                Try
                    Return CType(Me(Me.tableRptLeaseDetails.TankGauge11Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge11' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRptLeaseDetails.TankGauge11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge12() As String
            Get
                Try
                    Return CType(Me(Me.tableRptLeaseDetails.TankGauge12Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge12' in table 'RptLeaseDetails' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRptLeaseDetails.TankGauge12Column) = value
            End Set
        End Property
        
    End Class
    
End Class
