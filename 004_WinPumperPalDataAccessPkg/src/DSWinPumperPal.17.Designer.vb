Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DailyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DownTimeHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.DownTimeHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownTimeHours' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.DownTimeHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterDrawoff() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.WaterDrawoffColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterDrawoff' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.WaterDrawoffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilAdjustment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.OilAdjustmentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilAdjustment' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.OilAdjustmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilTransferOn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.OilTransferOnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilTransferOn' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.OilTransferOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterTransferOn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.WaterTransferOnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterTransferOn' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.WaterTransferOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatusDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDaily.StatusDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusDate' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.StatusDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProcessingStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.ProcessingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessingStatus' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.ProcessingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProcessingMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.ProcessingMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessingMessage' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.ProcessingMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CalcGas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDaily.CalcGasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcGas' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.CalcGasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FuelGas() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.FuelGasColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FuelGas' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.FuelGasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasStaticRoots() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasStaticRootsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasStaticRoots' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasStaticRootsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasDifferentialRoots() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasDifferentialRootsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasDifferentialRoots' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasDifferentialRootsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDowntime() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.PumpingUnitDowntimeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDowntime' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.PumpingUnitDowntimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableDaily.PumpingUnitReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitReason' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.PumpingUnitReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TreatWithLeaseOil() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.TreatWithLeaseOilColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TreatWithLeaseOil' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.TreatWithLeaseOilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BHP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDaily.BHPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BHP' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.BHPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasMeter1Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasMeter1RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasMeter1Rate' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasMeter1RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasMeter2Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasMeter2RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasMeter2Rate' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasMeter2RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasMeter3Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasMeter3RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasMeter3Rate' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasMeter3RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasLinePressure2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasLinePressure2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasLinePressure2' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasLinePressure2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasLinePressure3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasLinePressure3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasLinePressure3' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasLinePressure3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasDifferential2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasDifferential2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasDifferential2' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasDifferential2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasDifferential3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasDifferential3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasDifferential3' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasDifferential3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasInjection() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasInjectionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasInjection' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasInjectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasFlare() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasFlareColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasFlare' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasFlareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterInjection() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.WaterInjectionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterInjection' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.WaterInjectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WaterSupply() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.WaterSupplyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaterSupply' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.WaterSupplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataCollectionTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDaily.DataCollectionTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataCollectionTime' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.DataCollectionTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasBuyBack() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasBuyBackColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasBuyBack' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasBuyBackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasSpotRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasSpotRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasSpotRate' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasSpotRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasScada() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasScadaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasScada' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasScadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasScadaI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasScadaIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasScadaI' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasScadaIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GasScadaLinePressure() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.GasScadaLinePressureColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GasScadaLinePressure' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.GasScadaLinePressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JetPumpInjectionRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.JetPumpInjectionRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JetPumpInjectionRate' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.JetPumpInjectionRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JetPumpInjPres() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.JetPumpInjPresColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JetPumpInjPres' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.JetPumpInjPresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Chlorides() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDaily.ChloridesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chlorides' in table 'Daily' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDaily.ChloridesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
