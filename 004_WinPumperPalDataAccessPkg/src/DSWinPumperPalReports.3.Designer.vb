Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPalReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RptDailyCompressorRow
        Inherits Global.System.Data.DataRow
        
        Private tableRptDailyCompressor As RptDailyCompressorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CentralLease() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.CentralLeaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentralLease' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.CentralLeaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecificGravity() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.SpecificGravityColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecificGravity' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.SpecificGravityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MolePctN2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.MolePctN2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MolePctN2' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.MolePctN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MolePctCO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.MolePctCO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MolePctCO2' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.MolePctCO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MolePctH2S() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.MolePctH2SColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MolePctH2S' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.MolePctH2SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BTU() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.BTUColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BTU' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.BTUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaseNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.LeaseNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaseNotes' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.LeaseNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumperNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.PumperNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumperNo' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.PumperNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.SortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortOrder' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.SortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.ModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumperName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.PumperNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumperName' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.PumperNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Company() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.Expr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InletSepPres() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.InletSepPresColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InletSepPres' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.InletSepPresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SuctionPres() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.SuctionPresColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SuctionPres' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.SuctionPresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SuctionTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.SuctionTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SuctionTemp' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.SuctionTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InterstagePres1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.InterstagePres1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterstagePres1' in table 'RptDailyCompressor' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.InterstagePres1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InterstageTemp1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.InterstageTemp1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterstageTemp1' in table 'RptDailyCompressor' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.InterstageTemp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InterstagePres2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.InterstagePres2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterstagePres2' in table 'RptDailyCompressor' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.InterstagePres2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InterstageTemp2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.InterstageTemp2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterstageTemp2' in table 'RptDailyCompressor' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.InterstageTemp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DischargePres() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.DischargePresColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DischargePres' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.DischargePresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DischargeTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.DischargeTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DischargeTemp' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.DischargeTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoolerOutletTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.CoolerOutletTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoolerOutletTemp' in table 'RptDailyCompressor' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.CoolerOutletTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EngineRPM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.EngineRPMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EngineRPM' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.EngineRPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnginePostTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.EnginePostTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnginePostTemp' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.EnginePostTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EngineManifoldTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.EngineManifoldTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EngineManifoldTemp' in table 'RptDailyCompressor' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.EngineManifoldTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EngineTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.EngineTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EngineTemp' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.EngineTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EngineOilTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.EngineOilTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EngineOilTemp' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.EngineOilTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EngineOilPres() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.EngineOilPresColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EngineOilPres' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.EngineOilPresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EngineOilChange() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.EngineOilChangeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EngineOilChange' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.EngineOilChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompFuel() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.CompFuelColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompFuel' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.CompFuelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompPumper() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.CompPumperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompPumper' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.CompPumperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompOilPres() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.CompOilPresColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompOilPres' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.CompOilPresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MechDowntime() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.MechDowntimeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MechDowntime' in table 'RptDailyCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.MechDowntimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MechDowntimeReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableRptDailyCompressor.MechDowntimeReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MechDowntimeReason' in table 'RptDailyCompressor' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRptDailyCompressor.MechDowntimeReasonColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
