Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DailyDehydratorDataTable
        Inherits Global.System.Data.TypedTableBase(Of DailyDehydratorRow)
        
        Private columnPropertyNumber As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnPumper As Global.System.Data.DataColumn
        
        Private columnTime As Global.System.Data.DataColumn
        
        Private columnTowerPress As Global.System.Data.DataColumn
        
        Private columnTowerTemp As Global.System.Data.DataColumn
        
        Private columnAccumTemp As Global.System.Data.DataColumn
        
        Private columnStillColTemp As Global.System.Data.DataColumn
        
        Private columnReboilerTemp As Global.System.Data.DataColumn
        
        Private columnAmbientTemp As Global.System.Data.DataColumn
        
        Private columnPumpStrokePerMin As Global.System.Data.DataColumn
        
        Private columnGlycolAdded As Global.System.Data.DataColumn
        
        Private columnChemAdded As Global.System.Data.DataColumn
        
        Private columnTEAAdded As Global.System.Data.DataColumn
        
        Private columnCharcoal As Global.System.Data.DataColumn
        
        Private columnSock As Global.System.Data.DataColumn
        
        Private columnMicron As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnModified As Global.System.Data.DataColumn
        
        Private columnUser As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DailyDehydratorRowChanging As DailyDehydratorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DailyDehydratorRowChanged As DailyDehydratorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DailyDehydratorRowDeleting As DailyDehydratorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DailyDehydratorRowDeleted As DailyDehydratorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TowerTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTowerTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccumTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccumTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StillColTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStillColTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReboilerTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReboilerTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmbientTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmbientTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PumpStrokePerMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPumpStrokePerMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GlycolAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlycolAdded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChemAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChemAdded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEAAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEAAdded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CharcoalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharcoal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MicronColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMicron
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DailyDehydratorRow
            Get
                Return CType(Me.Rows(index),DailyDehydratorRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDailyDehydratorRow(ByVal row As DailyDehydratorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDailyDehydratorRow(ByVal parentLeaseRowByFK_Lease_DailyDehydrator As LeaseRow, ByVal _Date As Date, ByVal Pumper As String, ByVal Time As Date, ByVal TowerPress As Single, ByVal TowerTemp As Single, ByVal AccumTemp As Single, ByVal StillColTemp As Single, ByVal ReboilerTemp As Single, ByVal AmbientTemp As Single, ByVal PumpStrokePerMin As Single, ByVal GlycolAdded As Single, ByVal ChemAdded As Single, ByVal TEAAdded As Single, ByVal Charcoal As Integer, ByVal Sock As Integer, ByVal Micron As Integer, ByVal Comments As String, ByVal Modified As Date, ByVal User As String) As DailyDehydratorRow
            Dim rowDailyDehydratorRow As DailyDehydratorRow = CType(Me.NewRow,DailyDehydratorRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, _Date, Pumper, Time, TowerPress, TowerTemp, AccumTemp, StillColTemp, ReboilerTemp, AmbientTemp, PumpStrokePerMin, GlycolAdded, ChemAdded, TEAAdded, Charcoal, Sock, Micron, Comments, Modified, User}
            If (Not (parentLeaseRowByFK_Lease_DailyDehydrator) Is Nothing) Then
                columnValuesArray(0) = parentLeaseRowByFK_Lease_DailyDehydrator(0)
            End If
            rowDailyDehydratorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDailyDehydratorRow)
            Return rowDailyDehydratorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPropertyNumber_Date(ByVal PropertyNumber As String, ByVal _Date As Date) As DailyDehydratorRow
            Return CType(Me.Rows.Find(New Object() {PropertyNumber, _Date}),DailyDehydratorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DailyDehydratorDataTable = CType(MyBase.Clone,DailyDehydratorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DailyDehydratorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPropertyNumber = MyBase.Columns("PropertyNumber")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnPumper = MyBase.Columns("Pumper")
            Me.columnTime = MyBase.Columns("Time")
            Me.columnTowerPress = MyBase.Columns("TowerPress")
            Me.columnTowerTemp = MyBase.Columns("TowerTemp")
            Me.columnAccumTemp = MyBase.Columns("AccumTemp")
            Me.columnStillColTemp = MyBase.Columns("StillColTemp")
            Me.columnReboilerTemp = MyBase.Columns("ReboilerTemp")
            Me.columnAmbientTemp = MyBase.Columns("AmbientTemp")
            Me.columnPumpStrokePerMin = MyBase.Columns("PumpStrokePerMin")
            Me.columnGlycolAdded = MyBase.Columns("GlycolAdded")
            Me.columnChemAdded = MyBase.Columns("ChemAdded")
            Me.columnTEAAdded = MyBase.Columns("TEAAdded")
            Me.columnCharcoal = MyBase.Columns("Charcoal")
            Me.columnSock = MyBase.Columns("Sock")
            Me.columnMicron = MyBase.Columns("Micron")
            Me.columnComments = MyBase.Columns("Comments")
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
            Me.columnPumper = New Global.System.Data.DataColumn("Pumper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumper)
            Me.columnTime = New Global.System.Data.DataColumn("Time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime)
            Me.columnTowerPress = New Global.System.Data.DataColumn("TowerPress", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTowerPress)
            Me.columnTowerTemp = New Global.System.Data.DataColumn("TowerTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTowerTemp)
            Me.columnAccumTemp = New Global.System.Data.DataColumn("AccumTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccumTemp)
            Me.columnStillColTemp = New Global.System.Data.DataColumn("StillColTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStillColTemp)
            Me.columnReboilerTemp = New Global.System.Data.DataColumn("ReboilerTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReboilerTemp)
            Me.columnAmbientTemp = New Global.System.Data.DataColumn("AmbientTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmbientTemp)
            Me.columnPumpStrokePerMin = New Global.System.Data.DataColumn("PumpStrokePerMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpStrokePerMin)
            Me.columnGlycolAdded = New Global.System.Data.DataColumn("GlycolAdded", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlycolAdded)
            Me.columnChemAdded = New Global.System.Data.DataColumn("ChemAdded", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChemAdded)
            Me.columnTEAAdded = New Global.System.Data.DataColumn("TEAAdded", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEAAdded)
            Me.columnCharcoal = New Global.System.Data.DataColumn("Charcoal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharcoal)
            Me.columnSock = New Global.System.Data.DataColumn("Sock", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSock)
            Me.columnMicron = New Global.System.Data.DataColumn("Micron", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMicron)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnModified = New Global.System.Data.DataColumn("Modified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModified)
            Me.columnUser = New Global.System.Data.DataColumn("User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPropertyNumber, Me.columnDate}, true))
            Me.columnPropertyNumber.AllowDBNull = false
            Me.columnPropertyNumber.MaxLength = 15
            Me.columnDate.AllowDBNull = false
            Me.columnPumper.MaxLength = 50
            Me.columnComments.MaxLength = 255
            Me.columnUser.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDailyDehydratorRow() As DailyDehydratorRow
            Return CType(Me.NewRow,DailyDehydratorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DailyDehydratorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DailyDehydratorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DailyDehydratorRowChangedEvent) Is Nothing) Then
                RaiseEvent DailyDehydratorRowChanged(Me, New DailyDehydratorRowChangeEvent(CType(e.Row,DailyDehydratorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DailyDehydratorRowChangingEvent) Is Nothing) Then
                RaiseEvent DailyDehydratorRowChanging(Me, New DailyDehydratorRowChangeEvent(CType(e.Row,DailyDehydratorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DailyDehydratorRowDeletedEvent) Is Nothing) Then
                RaiseEvent DailyDehydratorRowDeleted(Me, New DailyDehydratorRowChangeEvent(CType(e.Row,DailyDehydratorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DailyDehydratorRowDeletingEvent) Is Nothing) Then
                RaiseEvent DailyDehydratorRowDeleting(Me, New DailyDehydratorRowChangeEvent(CType(e.Row,DailyDehydratorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDailyDehydratorRow(ByVal row As DailyDehydratorRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSWinPumperPal = New DSWinPumperPal()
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
            attribute2.FixedValue = "DailyDehydratorDataTable"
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
        
        Private columnPercentRunning As Global.System.Data.DataColumn
        
        Private columnSPM As Global.System.Data.DataColumn
        
        Private columnPumpDepth As Global.System.Data.DataColumn
        
        Private columnFluidLevel As Global.System.Data.DataColumn
        
        Private columnFluidLevelDate As Global.System.Data.DataColumn
        
        Private columnNotForAllocation As Global.System.Data.DataColumn
        
        Private columnTestMethod As Global.System.Data.DataColumn
        
        Private columnShutInTbg As Global.System.Data.DataColumn
        
        Private columnShutInCsg As Global.System.Data.DataColumn
        
        Private columnStrokeLength As Global.System.Data.DataColumn
        
        Private columnGOR As Global.System.Data.DataColumn
        
        Private columnGWR As Global.System.Data.DataColumn
        
        Private columnTotalJoints As Global.System.Data.DataColumn
        
        Private columnPumpSize As Global.System.Data.DataColumn
        
        Private columnRPM As Global.System.Data.DataColumn
        
        Private columnTorque As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DailyWellTest"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
