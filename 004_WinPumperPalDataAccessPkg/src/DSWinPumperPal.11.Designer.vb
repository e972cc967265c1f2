Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPal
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
        
        Private columnTicketComments As Global.System.Data.DataColumn
        
        Private columnUseOdometer As Global.System.Data.DataColumn
        
        Private columnSealOn As Global.System.Data.DataColumn
        
        Private columnSealOff As Global.System.Data.DataColumn
        
        Private columnTransporterNumber As Global.System.Data.DataColumn
        
        Private columnOpenReading As Global.System.Data.DataColumn
        
        Private columnCloseReading As Global.System.Data.DataColumn
        
        Private columnTicketMtrFactor As Global.System.Data.DataColumn
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TicketCommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseOdometerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseOdometer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SealOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSealOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SealOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSealOff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransporterNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransporterNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpenReadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenReading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CloseReadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseReading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TicketMtrFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketMtrFactor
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
        Public Overloads Function AddDailyTicketRow(ByVal parentLeaseRowByRel_Lease_DailyTicket2 As LeaseRow, ByVal _Date As Date, ByVal TankNumber As Integer, ByVal TicketNumber As String, ByVal DispositionCode As String, ByVal TicketType As String, ByVal OpenGauge As String, ByVal CloseGauge As String, ByVal Bbls As Double, ByVal TicketDate As Date, ByVal TicketTime As Date, ByVal Bsaw As Single, ByVal ObsGravity As Single, ByVal ObsTemperature As Single, ByVal OpenTemperature As Single, ByVal CloseTemperature As Single, ByVal MtrReading As Double, ByVal MtrFactor As Single, ByVal Modified As Date, ByVal User As String, ByVal TicketComments As String, ByVal UseOdometer As Boolean, ByVal SealOn As String, ByVal SealOff As String, ByVal TransporterNumber As String, ByVal OpenReading As Single, ByVal CloseReading As Single, ByVal TicketMtrFactor As Single) As DailyTicketRow
            Dim rowDailyTicketRow As DailyTicketRow = CType(Me.NewRow,DailyTicketRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, _Date, TankNumber, TicketNumber, DispositionCode, TicketType, OpenGauge, CloseGauge, Bbls, TicketDate, TicketTime, Bsaw, ObsGravity, ObsTemperature, OpenTemperature, CloseTemperature, MtrReading, MtrFactor, Modified, User, TicketComments, UseOdometer, SealOn, SealOff, TransporterNumber, OpenReading, CloseReading, TicketMtrFactor}
            If (Not (parentLeaseRowByRel_Lease_DailyTicket2) Is Nothing) Then
                columnValuesArray(0) = parentLeaseRowByRel_Lease_DailyTicket2(0)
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
            Me.columnTicketComments = MyBase.Columns("TicketComments")
            Me.columnUseOdometer = MyBase.Columns("UseOdometer")
            Me.columnSealOn = MyBase.Columns("SealOn")
            Me.columnSealOff = MyBase.Columns("SealOff")
            Me.columnTransporterNumber = MyBase.Columns("TransporterNumber")
            Me.columnOpenReading = MyBase.Columns("OpenReading")
            Me.columnCloseReading = MyBase.Columns("CloseReading")
            Me.columnTicketMtrFactor = MyBase.Columns("TicketMtrFactor")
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
            Me.columnTicketComments = New Global.System.Data.DataColumn("TicketComments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketComments)
            Me.columnUseOdometer = New Global.System.Data.DataColumn("UseOdometer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseOdometer)
            Me.columnSealOn = New Global.System.Data.DataColumn("SealOn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSealOn)
            Me.columnSealOff = New Global.System.Data.DataColumn("SealOff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSealOff)
            Me.columnTransporterNumber = New Global.System.Data.DataColumn("TransporterNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransporterNumber)
            Me.columnOpenReading = New Global.System.Data.DataColumn("OpenReading", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenReading)
            Me.columnCloseReading = New Global.System.Data.DataColumn("CloseReading", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseReading)
            Me.columnTicketMtrFactor = New Global.System.Data.DataColumn("TicketMtrFactor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketMtrFactor)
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
            Me.columnTicketComments.MaxLength = 50
            Me.columnSealOn.MaxLength = 10
            Me.columnSealOff.MaxLength = 10
            Me.columnTransporterNumber.MaxLength = 15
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
            RaiseEvent DailyTicketRowChanged(Me, New DailyTicketRowChangeEvent(CType(e.Row,DailyTicketRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DailyTicketRowChanging(Me, New DailyTicketRowChangeEvent(CType(e.Row,DailyTicketRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DailyTicketRowDeleted(Me, New DailyTicketRowChangeEvent(CType(e.Row,DailyTicketRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DailyTicketRowDeleting(Me, New DailyTicketRowChangeEvent(CType(e.Row,DailyTicketRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDailyTicketRow(ByVal row As DailyTicketRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
End Class
