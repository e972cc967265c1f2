Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPalReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RptDailyMonthlyGaugeSheetRow
        Inherits Global.System.Data.DataRow
        
        Private tableRptDailyMonthlyGaugeSheet As RptDailyMonthlyGaugeSheetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Operator() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.OperatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Operator' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.OperatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilPurchaser() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.OilPurchaserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilPurchaser' in table 'RptDailyMonthlyGaugeSheet' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.OilPurchaserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasPurchaser() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.GasPurchaserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasPurchaser' in table 'RptDailyMonthlyGaugeSheet' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.GasPurchaserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProducingMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.ProducingMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProducingMethod' in table 'RptDailyMonthlyGaugeSheet' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.ProducingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Directions() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.DirectionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Directions' in table 'RptDailyMonthlyGaugeSheet' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.DirectionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CentralLease() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.CentralLeaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentralLease' in table 'RptDailyMonthlyGaugeSheet' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.CentralLeaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecificGravity() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.SpecificGravityColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecificGravity' in table 'RptDailyMonthlyGaugeSheet' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.SpecificGravityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MolePctN2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.MolePctN2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MolePctN2' in table 'RptDailyMonthlyGaugeSheet' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.MolePctN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MolePctCO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.MolePctCO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MolePctCO2' in table 'RptDailyMonthlyGaugeSheet' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.MolePctCO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MolePctH2S() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.MolePctH2SColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MolePctH2S' in table 'RptDailyMonthlyGaugeSheet' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.MolePctH2SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BTU() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.BTUColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BTU' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.BTUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaseNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.LeaseNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaseNotes' in table 'RptDailyMonthlyGaugeSheet' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.LeaseNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumperNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.PumperNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumperNo' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.PumperNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.SortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortOrder' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.SortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.ModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumperName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.PumperNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumperName' in table 'RptDailyMonthlyGaugeSheet' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.PumperNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyNumber1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.PropertyNumber1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropertyNumber1' in table 'RptDailyMonthlyGaugeSheet' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.PropertyNumber1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.GasProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasProduction' in table 'RptDailyMonthlyGaugeSheet' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.GasProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.OilProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilProduction' in table 'RptDailyMonthlyGaugeSheet' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.OilProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterProduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.WaterProductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterProduction' in table 'RptDailyMonthlyGaugeSheet' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.WaterProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursProduced() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.HoursProducedColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoursProduced' in table 'RptDailyMonthlyGaugeSheet' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.HoursProducedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalesTime() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.SalesTimeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesTime' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.SalesTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChokeSize() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.ChokeSizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChokeSize' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.ChokeSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TubingPressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TubingPressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TubingPressure' in table 'RptDailyMonthlyGaugeSheet' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TubingPressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CasingPressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.CasingPressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CasingPressure' in table 'RptDailyMonthlyGaugeSheet' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.CasingPressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinePressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.LinePressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinePressure' in table 'RptDailyMonthlyGaugeSheet' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.LinePressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Source() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.SourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Source' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.SourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.Status1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status1' in table 'RptDailyMonthlyGaugeSheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.Status1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge1' in table 'RptDailyMonthlyGaugeSheet' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankGauge2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TankGauge2' in table 'RptDailyMonthlyGaugeSheet' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyMonthlyGaugeSheet.TankGauge2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
