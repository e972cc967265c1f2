Option Strict Off
Option Explicit On

Partial Public Class dsPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DailyWellTestRow
        Inherits Global.System.Data.DataRow
        
        Private tableDailyWellTest As DailyWellTestDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bwpd() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.BwpdColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bwpd' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.BwpdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mcfd() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.McfdColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mcfd' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.McfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WellheadTbgPres() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.WellheadTbgPresColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WellheadTbgPres' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.WellheadTbgPresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WellheadCsgPres() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.WellheadCsgPresColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WellheadCsgPres' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.WellheadCsgPresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WellheadChoke() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.WellheadChokeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WellheadChoke' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.WellheadChokeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasMeterType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.GasMeterTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasMeterType' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.GasMeterTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasCoefficient() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.GasCoefficientColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasCoefficient' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.GasCoefficientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasLinePressure() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.GasLinePressureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasLinePressure' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.GasLinePressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasDifferential() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.GasDifferentialColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasDifferential' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.GasDifferentialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasTemperature() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.GasTemperatureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasTemperature' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.GasTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SepPres() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.SepPresColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SepPres' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.SepPresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amps1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.Amps1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amps1' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.Amps1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amps2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.Amps2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amps2' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.Amps2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SimpleTestBo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.SimpleTestBoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SimpleTestBo' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.SimpleTestBoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SimpleTestBw() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.SimpleTestBwColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SimpleTestBw' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.SimpleTestBwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimedTestHrs() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.TimedTestHrsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimedTestHrs' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.TimedTestHrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimedTestTotFluid() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.TimedTestTotFluidColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimedTestTotFluid' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.TimedTestTotFluidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimedTestOilCut() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.TimedTestOilCutColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimedTestOilCut' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.TimedTestOilCutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JointsToFluid() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.JointsToFluidColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JointsToFluid' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.JointsToFluidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpSubmergence() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.PumpSubmergenceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpSubmergence' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.PumpSubmergenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterSpecificGravity() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.WaterSpecificGravityColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterSpecificGravity' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.WaterSpecificGravityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.ModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.IsActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsActive' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SepTemp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.SepTempColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SepTemp' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.SepTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BadTest() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.BadTestColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BadTest' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.BadTestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpEfficiency() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.PumpEfficiencyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpEfficiency' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.PumpEfficiencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SimpleTestMcf() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyWellTest.SimpleTestMcfColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SimpleTestMcf' in table 'DailyWellTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyWellTest.SimpleTestMcfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaseRow() As LeaseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Lease_DailyWellTest")),LeaseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Lease_DailyWellTest"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBopdNull() As Boolean
            Return Me.IsNull(Me.tableDailyWellTest.BopdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBopdNull()
            Me(Me.tableDailyWellTest.BopdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBwpdNull() As Boolean
            Return Me.IsNull(Me.tableDailyWellTest.BwpdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBwpdNull()
            Me(Me.tableDailyWellTest.BwpdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMcfdNull() As Boolean
            Return Me.IsNull(Me.tableDailyWellTest.McfdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMcfdNull()
            Me(Me.tableDailyWellTest.McfdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCommentNull() As Boolean
            Return Me.IsNull(Me.tableDailyWellTest.CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCommentNull()
            Me(Me.tableDailyWellTest.CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWellheadTbgPresNull() As Boolean
            Return Me.IsNull(Me.tableDailyWellTest.WellheadTbgPresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWellheadTbgPresNull()
            Me(Me.tableDailyWellTest.WellheadTbgPresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWellheadCsgPresNull() As Boolean
            Return Me.IsNull(Me.tableDailyWellTest.WellheadCsgPresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWellheadCsgPresNull()
            Me(Me.tableDailyWellTest.WellheadCsgPresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWellheadChokeNull() As Boolean
            Return Me.IsNull(Me.tableDailyWellTest.WellheadChokeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWellheadChokeNull()
            Me(Me.tableDailyWellTest.WellheadChokeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGasMeterTypeNull() As Boolean
            Return Me.IsNull(Me.tableDailyWellTest.GasMeterTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGasMeterTypeNull()
            Me(Me.tableDailyWellTest.GasMeterTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGasCoefficientNull() As Boolean
            Return Me.IsNull(Me.tableDailyWellTest.GasCoefficientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGasCoefficientNull()
            Me(Me.tableDailyWellTest.GasCoefficientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGasLinePressureNull() As Boolean
            Return Me.IsNull(Me.tableDailyWellTest.GasLinePressureColumn)
        End Function
        
    End Class
    
End Class
