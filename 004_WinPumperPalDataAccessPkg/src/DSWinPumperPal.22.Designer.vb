Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    Public Class WaterTicketTypeLookupRow
        Inherits Global.System.Data.DataRow
        
        Private tableWaterTicketTypeLookup As WaterTicketTypeLookupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWaterTicketTypeLookup = CType(Me.Table,WaterTicketTypeLookupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LookupCode() As String
            Get
                Return CType(Me(Me.tableWaterTicketTypeLookup.LookupCodeColumn),String)
            End Get
            Set
                Me(Me.tableWaterTicketTypeLookup.LookupCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisplayMember() As String
            Get
                Return CType(Me(Me.tableWaterTicketTypeLookup.DisplayMemberColumn),String)
            End Get
            Set
                Me(Me.tableWaterTicketTypeLookup.DisplayMemberColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DispositionCodeLookupRow
        Inherits Global.System.Data.DataRow
        
        Private tableDispositionCodeLookup As DispositionCodeLookupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDispositionCodeLookup = CType(Me.Table,DispositionCodeLookupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LookupCode() As String
            Get
                Return CType(Me(Me.tableDispositionCodeLookup.LookupCodeColumn),String)
            End Get
            Set
                Me(Me.tableDispositionCodeLookup.LookupCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisplayMember() As String
            Get
                Return CType(Me(Me.tableDispositionCodeLookup.DisplayMemberColumn),String)
            End Get
            Set
                Me(Me.tableDispositionCodeLookup.DisplayMemberColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DailyTicketRow
        Inherits Global.System.Data.DataRow
        
        Private tableDailyTicket As DailyTicketDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDailyTicket = CType(Me.Table,DailyTicketDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyNumber() As String
            Get
                Return CType(Me(Me.tableDailyTicket.PropertyNumberColumn),String)
            End Get
            Set
                Me(Me.tableDailyTicket.PropertyNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tableDailyTicket.DateColumn),Date)
            End Get
            Set
                Me(Me.tableDailyTicket.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TankNumber() As Integer
            Get
                Return CType(Me(Me.tableDailyTicket.TankNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableDailyTicket.TankNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNumber() As String
            Get
                Return CType(Me(Me.tableDailyTicket.TicketNumberColumn),String)
            End Get
            Set
                Me(Me.tableDailyTicket.TicketNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispositionCode() As String
            Get
                Return CType(Me(Me.tableDailyTicket.DispositionCodeColumn),String)
            End Get
            Set
                Me(Me.tableDailyTicket.DispositionCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketType() As String
            Get
                Return CType(Me(Me.tableDailyTicket.TicketTypeColumn),String)
            End Get
            Set
                Me(Me.tableDailyTicket.TicketTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpenGauge() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.OpenGaugeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenGauge' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.OpenGaugeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CloseGauge() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.CloseGaugeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseGauge' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.CloseGaugeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bbls() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.BblsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bbls' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.BblsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketDate() As Date
            Get
                Return CType(Me(Me.tableDailyTicket.TicketDateColumn),Date)
            End Get
            Set
                Me(Me.tableDailyTicket.TicketDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.TicketTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketTime' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.TicketTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bsaw() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.BsawColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bsaw' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.BsawColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObsGravity() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.ObsGravityColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObsGravity' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.ObsGravityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ObsTemperature() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.ObsTemperatureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObsTemperature' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.ObsTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpenTemperature() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.OpenTemperatureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenTemperature' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.OpenTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CloseTemperature() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.CloseTemperatureColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseTemperature' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.CloseTemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MtrReading() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.MtrReadingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MtrReading' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.MtrReadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MtrFactor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.MtrFactorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MtrFactor' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.MtrFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.ModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketComments() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.TicketCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketComments' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.TicketCommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseOdometer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.UseOdometerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseOdometer' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.UseOdometerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SealOn() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.SealOnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SealOn' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.SealOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SealOff() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.SealOffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SealOff' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.SealOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransporterNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.TransporterNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransporterNumber' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.TransporterNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpenReading() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.OpenReadingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenReading' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.OpenReadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CloseReading() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.CloseReadingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseReading' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.CloseReadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketMtrFactor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDailyTicket.TicketMtrFactorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketMtrFactor' in table 'DailyTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDailyTicket.TicketMtrFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaseRow() As LeaseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_Lease_DailyTicket2")),LeaseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_Lease_DailyTicket2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lease2Row() As Lease2Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_Lease_DailyTicket4")),Lease2Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_Lease_DailyTicket4"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOpenGaugeNull() As Boolean
            Return Me.IsNull(Me.tableDailyTicket.OpenGaugeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOpenGaugeNull()
            Me(Me.tableDailyTicket.OpenGaugeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCloseGaugeNull() As Boolean
            Return Me.IsNull(Me.tableDailyTicket.CloseGaugeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCloseGaugeNull()
            Me(Me.tableDailyTicket.CloseGaugeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBblsNull() As Boolean
            Return Me.IsNull(Me.tableDailyTicket.BblsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBblsNull()
            Me(Me.tableDailyTicket.BblsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTicketTimeNull() As Boolean
            Return Me.IsNull(Me.tableDailyTicket.TicketTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTicketTimeNull()
            Me(Me.tableDailyTicket.TicketTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBsawNull() As Boolean
            Return Me.IsNull(Me.tableDailyTicket.BsawColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBsawNull()
            Me(Me.tableDailyTicket.BsawColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObsGravityNull() As Boolean
            Return Me.IsNull(Me.tableDailyTicket.ObsGravityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObsGravityNull()
            Me(Me.tableDailyTicket.ObsGravityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObsTemperatureNull() As Boolean
            Return Me.IsNull(Me.tableDailyTicket.ObsTemperatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObsTemperatureNull()
            Me(Me.tableDailyTicket.ObsTemperatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOpenTemperatureNull() As Boolean
            Return Me.IsNull(Me.tableDailyTicket.OpenTemperatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOpenTemperatureNull()
            Me(Me.tableDailyTicket.OpenTemperatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCloseTemperatureNull() As Boolean
            Return Me.IsNull(Me.tableDailyTicket.CloseTemperatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCloseTemperatureNull()
            Me(Me.tableDailyTicket.CloseTemperatureColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
