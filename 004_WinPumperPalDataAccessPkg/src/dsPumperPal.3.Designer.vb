Partial Public Class dsPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DailyTicketDataTable
        Inherits Global.System.Data.TypedTableBase(Of DailyTicketRow)
        
        Private columnPropertyNumber As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnTankNumber As Global.System.Data.DataColumn
        
        Private columnTicketNumber As Global.System.Data.DataColumn
        
        Private columnDispositionCode As Global.System.Data.DataColumn
        
        Private columnTicketType As Global.System.Data.DataColumn
        
        Private columnOpenGauge As Global.System.Data.DataColumn
        
        Private columnCloseGauge As Global.System.Data.DataColumn
        
        Private columnBbls As Global.System.Data.DataColumn
        
        Private columnTicketDate As Global.System.Data.DataColumn
        
        Private columnTicketTime As Global.System.Data.DataColumn
        
        Private columnBsaw As Global.System.Data.DataColumn
        
        Private columnObsGravity As Global.System.Data.DataColumn
        
        Private columnObsTemperature As Global.System.Data.DataColumn
        
        Private columnOpenTemperature As Global.System.Data.DataColumn
        
        Private columnCloseTemperature As Global.System.Data.DataColumn
        
        Private columnMtrReading As Global.System.Data.DataColumn
        
        Private columnMtrFactor As Global.System.Data.DataColumn
        
        Private columnModified As Global.System.Data.DataColumn
        
        Private columnUser As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropertyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TankNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTankNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TicketNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispositionCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispositionCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TicketTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpenGaugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenGauge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CloseGaugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseGauge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BblsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBbls
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TicketDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TicketTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BsawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBsaw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObsGravityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsGravity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObsTemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsTemperature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpenTemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenTemperature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CloseTemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseTemperature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MtrReadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtrReading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MtrFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtrFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DailyTicketRow
            Get
                Return CType(Me.Rows(index),DailyTicketRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DailyTicketRowChanging As DailyTicketRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DailyTicketRowChanged As DailyTicketRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DailyTicketRowDeleting As DailyTicketRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DailyTicketRowDeleted As DailyTicketRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDailyTicketRow(ByVal row As DailyTicketRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDailyTicketRow( _
                    ByVal parentLeaseRowByLease_DailyTicket As LeaseRow,  _
                    ByVal _Date As Date,  _
                    ByVal TankNumber As Integer,  _
                    ByVal TicketNumber As String,  _
                    ByVal DispositionCode As String,  _
                    ByVal TicketType As String,  _
                    ByVal OpenGauge As String,  _
                    ByVal CloseGauge As String,  _
                    ByVal Bbls As Double,  _
                    ByVal TicketDate As Date,  _
                    ByVal TicketTime As Date,  _
                    ByVal Bsaw As Single,  _
                    ByVal ObsGravity As Single,  _
                    ByVal ObsTemperature As Single,  _
                    ByVal OpenTemperature As Single,  _
                    ByVal CloseTemperature As Single,  _
                    ByVal MtrReading As Double,  _
                    ByVal MtrFactor As Single,  _
                    ByVal Modified As Date,  _
                    ByVal User As String) As DailyTicketRow
            Dim rowDailyTicketRow As DailyTicketRow = CType(Me.NewRow,DailyTicketRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, _Date, TankNumber, TicketNumber, DispositionCode, TicketType, OpenGauge, CloseGauge, Bbls, TicketDate, TicketTime, Bsaw, ObsGravity, ObsTemperature, OpenTemperature, CloseTemperature, MtrReading, MtrFactor, Modified, User}
            If (Not (parentLeaseRowByLease_DailyTicket) Is Nothing) Then
                columnValuesArray(0) = parentLeaseRowByLease_DailyTicket(0)
            End If
            rowDailyTicketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDailyTicketRow)
            Return rowDailyTicketRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPropertyNumber_DateTankNumberTicketNumberDispositionCode(ByVal PropertyNumber As String, ByVal _Date As Date, ByVal TankNumber As Integer, ByVal TicketNumber As String, ByVal DispositionCode As String) As DailyTicketRow
            Return CType(Me.Rows.Find(New Object() {PropertyNumber, _Date, TankNumber, TicketNumber, DispositionCode}),DailyTicketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DailyTicketDataTable = CType(MyBase.Clone,DailyTicketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DailyTicketDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPropertyNumber = MyBase.Columns("PropertyNumber")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnTankNumber = MyBase.Columns("TankNumber")
            Me.columnTicketNumber = MyBase.Columns("TicketNumber")
            Me.columnDispositionCode = MyBase.Columns("DispositionCode")
            Me.columnTicketType = MyBase.Columns("TicketType")
            Me.columnOpenGauge = MyBase.Columns("OpenGauge")
            Me.columnCloseGauge = MyBase.Columns("CloseGauge")
            Me.columnBbls = MyBase.Columns("Bbls")
            Me.columnTicketDate = MyBase.Columns("TicketDate")
            Me.columnTicketTime = MyBase.Columns("TicketTime")
            Me.columnBsaw = MyBase.Columns("Bsaw")
            Me.columnObsGravity = MyBase.Columns("ObsGravity")
            Me.columnObsTemperature = MyBase.Columns("ObsTemperature")
            Me.columnOpenTemperature = MyBase.Columns("OpenTemperature")
            Me.columnCloseTemperature = MyBase.Columns("CloseTemperature")
            Me.columnMtrReading = MyBase.Columns("MtrReading")
            Me.columnMtrFactor = MyBase.Columns("MtrFactor")
            Me.columnModified = MyBase.Columns("Modified")
            Me.columnUser = MyBase.Columns("User")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPropertyNumber = New Global.System.Data.DataColumn("PropertyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyNumber)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnTankNumber = New Global.System.Data.DataColumn("TankNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankNumber)
            Me.columnTicketNumber = New Global.System.Data.DataColumn("TicketNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketNumber)
            Me.columnDispositionCode = New Global.System.Data.DataColumn("DispositionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispositionCode)
            Me.columnTicketType = New Global.System.Data.DataColumn("TicketType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketType)
            Me.columnOpenGauge = New Global.System.Data.DataColumn("OpenGauge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenGauge)
            Me.columnCloseGauge = New Global.System.Data.DataColumn("CloseGauge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseGauge)
            Me.columnBbls = New Global.System.Data.DataColumn("Bbls", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBbls)
            Me.columnTicketDate = New Global.System.Data.DataColumn("TicketDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketDate)
            Me.columnTicketTime = New Global.System.Data.DataColumn("TicketTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketTime)
            Me.columnBsaw = New Global.System.Data.DataColumn("Bsaw", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsaw)
            Me.columnObsGravity = New Global.System.Data.DataColumn("ObsGravity", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsGravity)
            Me.columnObsTemperature = New Global.System.Data.DataColumn("ObsTemperature", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsTemperature)
            Me.columnOpenTemperature = New Global.System.Data.DataColumn("OpenTemperature", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenTemperature)
            Me.columnCloseTemperature = New Global.System.Data.DataColumn("CloseTemperature", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseTemperature)
            Me.columnMtrReading = New Global.System.Data.DataColumn("MtrReading", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtrReading)
            Me.columnMtrFactor = New Global.System.Data.DataColumn("MtrFactor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtrFactor)
            Me.columnModified = New Global.System.Data.DataColumn("Modified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModified)
            Me.columnUser = New Global.System.Data.DataColumn("User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPropertyNumber, Me.columnDate, Me.columnTankNumber, Me.columnTicketNumber, Me.columnDispositionCode}, true))
            Me.columnPropertyNumber.AllowDBNull = false
            Me.columnPropertyNumber.MaxLength = 15
            Me.columnDate.AllowDBNull = false
            Me.columnTankNumber.AllowDBNull = false
            Me.columnTicketNumber.AllowDBNull = false
            Me.columnTicketNumber.MaxLength = 10
            Me.columnDispositionCode.AllowDBNull = false
            Me.columnDispositionCode.MaxLength = 15
            Me.columnTicketType.AllowDBNull = false
            Me.columnTicketType.MaxLength = 15
            Me.columnOpenGauge.MaxLength = 10
            Me.columnCloseGauge.MaxLength = 10
            Me.columnTicketDate.AllowDBNull = false
            Me.columnUser.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDailyTicketRow() As DailyTicketRow
            Return CType(Me.NewRow,DailyTicketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DailyTicketRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DailyTicketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DailyTicketRowChangedEvent) Is Nothing) Then
                RaiseEvent DailyTicketRowChanged(Me, New DailyTicketRowChangeEvent(CType(e.Row,DailyTicketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DailyTicketRowChangingEvent) Is Nothing) Then
                RaiseEvent DailyTicketRowChanging(Me, New DailyTicketRowChangeEvent(CType(e.Row,DailyTicketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DailyTicketRowDeletedEvent) Is Nothing) Then
                RaiseEvent DailyTicketRowDeleted(Me, New DailyTicketRowChangeEvent(CType(e.Row,DailyTicketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DailyTicketRowDeletingEvent) Is Nothing) Then
                RaiseEvent DailyTicketRowDeleting(Me, New DailyTicketRowChangeEvent(CType(e.Row,DailyTicketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDailyTicketRow(ByVal row As DailyTicketRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPumperPal = New dsPumperPal()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DailyTicketDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DailyWellTestDataTable
        Inherits Global.System.Data.TypedTableBase(Of DailyWellTestRow)
        
        Private columnPropertyNumber As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnBopd As Global.System.Data.DataColumn
        
        Private columnBwpd As Global.System.Data.DataColumn
        
        Private columnMcfd As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        Private columnWellheadTbgPres As Global.System.Data.DataColumn
        
        Private columnWellheadCsgPres As Global.System.Data.DataColumn
        
        Private columnWellheadChoke As Global.System.Data.DataColumn
        
        Private columnGasMeterType As Global.System.Data.DataColumn
        
        Private columnGasCoefficient As Global.System.Data.DataColumn
        
        Private columnGasLinePressure As Global.System.Data.DataColumn
        
        Private columnGasDifferential As Global.System.Data.DataColumn
        
        Private columnGasTemperature As Global.System.Data.DataColumn
        
        Private columnSepPres As Global.System.Data.DataColumn
        
        Private columnAmps1 As Global.System.Data.DataColumn
        
        Private columnAmps2 As Global.System.Data.DataColumn
        
        Private columnSimpleTestBo As Global.System.Data.DataColumn
        
        Private columnSimpleTestBw As Global.System.Data.DataColumn
        
        Private columnTimedTestHrs As Global.System.Data.DataColumn
        
        Private columnTimedTestTotFluid As Global.System.Data.DataColumn
        
        Private columnTimedTestOilCut As Global.System.Data.DataColumn
        
        Private columnJointsToFluid As Global.System.Data.DataColumn
        
        Private columnPumpSubmergence As Global.System.Data.DataColumn
        
        Private columnWaterSpecificGravity As Global.System.Data.DataColumn
        
        Private columnModified As Global.System.Data.DataColumn
        
        Private columnUser As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnSepTemp As Global.System.Data.DataColumn
        
        Private columnBadTest As Global.System.Data.DataColumn
        
        Private columnPumpEfficiency As Global.System.Data.DataColumn
        
        Private columnSimpleTestMcf As Global.System.Data.DataColumn
        
    End Class
    
End Class
