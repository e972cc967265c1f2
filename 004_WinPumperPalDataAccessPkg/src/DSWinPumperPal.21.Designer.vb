Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DailyOtherMonthlyRow
        Inherits Global.System.Data.DataRow
        
        Private tableDailyOtherMonthly As DailyOtherMonthlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaseRow() As LeaseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Lease_DailyOtherMonthly")),LeaseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Lease_DailyOtherMonthly"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGaugeNotesNull() As Boolean
            Return Me.IsNull(Me.tableDailyOtherMonthly.GaugeNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGaugeNotesNull()
            Me(Me.tableDailyOtherMonthly.GaugeNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMeterNull() As Boolean
            Return Me.IsNull(Me.tableDailyOtherMonthly.EMeterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMeterNull()
            Me(Me.tableDailyOtherMonthly.EMeterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModifiedNull() As Boolean
            Return Me.IsNull(Me.tableDailyOtherMonthly.ModifiedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModifiedNull()
            Me(Me.tableDailyOtherMonthly.ModifiedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserNull() As Boolean
            Return Me.IsNull(Me.tableDailyOtherMonthly.UserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserNull()
            Me(Me.tableDailyOtherMonthly.UserColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TankNumberLookupRow
        Inherits Global.System.Data.DataRow
        
        Private tableTankNumberLookup As TankNumberLookupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTankNumberLookup = CType(Me.Table,TankNumberLookupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LookupCode() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTankNumberLookup.LookupCodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LookupCode' in table 'TankNumberLookup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTankNumberLookup.LookupCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisplayMember() As String
            Get
                Try 
                    Return CType(Me(Me.tableTankNumberLookup.DisplayMemberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayMember' in table 'TankNumberLookup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTankNumberLookup.DisplayMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LookupCode1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTankNumberLookup.LookupCode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LookupCode1' in table 'TankNumberLookup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTankNumberLookup.LookupCode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLookupCodeNull() As Boolean
            Return Me.IsNull(Me.tableTankNumberLookup.LookupCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLookupCodeNull()
            Me(Me.tableTankNumberLookup.LookupCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplayMemberNull() As Boolean
            Return Me.IsNull(Me.tableTankNumberLookup.DisplayMemberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplayMemberNull()
            Me(Me.tableTankNumberLookup.DisplayMemberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLookupCode1Null() As Boolean
            Return Me.IsNull(Me.tableTankNumberLookup.LookupCode1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLookupCode1Null()
            Me(Me.tableTankNumberLookup.LookupCode1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DailyRunTicketRow
        Inherits Global.System.Data.DataRow
        
        Private tableDailyRunTicket As DailyRunTicketDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDailyRunTicket = CType(Me.Table,DailyRunTicketDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyNumber() As String
            Get
                Return CType(Me(Me.tableDailyRunTicket.PropertyNumberColumn),String)
            End Get
            Set
                Me(Me.tableDailyRunTicket.PropertyNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tableDailyRunTicket.DateColumn),Date)
            End Get
            Set
                Me(Me.tableDailyRunTicket.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankNumber() As Integer
            Get
                Return CType(Me(Me.tableDailyRunTicket.TankNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableDailyRunTicket.TankNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNumber() As String
            Get
                Return CType(Me(Me.tableDailyRunTicket.TicketNumberColumn),String)
            End Get
            Set
                Me(Me.tableDailyRunTicket.TicketNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispositionCode() As String
            Get
                Return CType(Me(Me.tableDailyRunTicket.DispositionCodeColumn),String)
            End Get
            Set
                Me(Me.tableDailyRunTicket.DispositionCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketType() As String
            Get
                Return CType(Me(Me.tableDailyRunTicket.TicketTypeColumn),String)
            End Get
            Set
                Me(Me.tableDailyRunTicket.TicketTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpenGauge() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.OpenGaugeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenGauge' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.OpenGaugeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CloseGauge() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.CloseGaugeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseGauge' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.CloseGaugeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bbls() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.BblsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bbls' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.BblsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketDate() As Date
            Get
                Return CType(Me(Me.tableDailyRunTicket.TicketDateColumn),Date)
            End Get
            Set
                Me(Me.tableDailyRunTicket.TicketDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.TicketTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketTime' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.TicketTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bsaw() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.BsawColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsaw' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.BsawColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObsGravity() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.ObsGravityColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObsGravity' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.ObsGravityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObsTemperature() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.ObsTemperatureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObsTemperature' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.ObsTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpenTemperature() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.OpenTemperatureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenTemperature' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.OpenTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CloseTemperature() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.CloseTemperatureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseTemperature' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.CloseTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MtrReading() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.MtrReadingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MtrReading' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.MtrReadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MtrFactor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.MtrFactorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MtrFactor' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.MtrFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.ModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.IsActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsActive' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketComments() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.TicketCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketComments' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.TicketCommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseOdometer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.UseOdometerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseOdometer' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.UseOdometerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SealOn() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.SealOnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SealOn' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.SealOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SealOff() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.SealOffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SealOff' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.SealOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransporterNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.TransporterNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransporterNumber' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.TransporterNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpenReading() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.OpenReadingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenReading' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.OpenReadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CloseReading() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.CloseReadingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseReading' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.CloseReadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketMtrFactor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyRunTicket.TicketMtrFactorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketMtrFactor' in table 'DailyRunTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyRunTicket.TicketMtrFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaseRow() As LeaseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Lease_DailyRunTicket")),LeaseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Lease_DailyRunTicket"))
            End Set
        End Property
        
    End Class
    
End Class
