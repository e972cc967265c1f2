Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EquipmentPumpingUnitDataTable
        Inherits Global.System.Data.TypedTableBase(Of EquipmentPumpingUnitRow)
        
        Private columnPropertyNumber As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnPumpingUnitMake As Global.System.Data.DataColumn
        
        Private columnPumpingUnitDesignation As Global.System.Data.DataColumn
        
        Private columnPumpingUnitSheavesDiametersGearBox As Global.System.Data.DataColumn
        
        Private columnPumpingUnitSheavesDiametersMotor As Global.System.Data.DataColumn
        
        Private columnPumpingUnitBeltsNumber As Global.System.Data.DataColumn
        
        Private columnPumpingUnitBeltsLength As Global.System.Data.DataColumn
        
        Private columnPumpingUnitGearBoxRatio As Global.System.Data.DataColumn
        
        Private columnPumpingUnitPumpDepth As Global.System.Data.DataColumn
        
        Private columnPumpingUnitPumpDiameter As Global.System.Data.DataColumn
        
        Private columnPumpingUnitStrokeLength As Global.System.Data.DataColumn
        
        Private columnPumpingUnitAPIRodDesignation As Global.System.Data.DataColumn
        
        Private columnPumpingUnitStrokePerMin As Global.System.Data.DataColumn
        
        Private columnPumpingUnitTubingAnchor As Global.System.Data.DataColumn
        
        Private columnPumpingUnitRodType As Global.System.Data.DataColumn
        
        Private columnPumpingUnitNotes As Global.System.Data.DataColumn
        
        Private columnModified As Global.System.Data.DataColumn
        
        Private columnUser As Global.System.Data.DataColumn
        
        Private columnPumpingUnitDriverType As Global.System.Data.DataColumn
        
        Private columnPumpingUnitDriverMake As Global.System.Data.DataColumn
        
        Private columnPumpingUnitDriverModel As Global.System.Data.DataColumn
        
        Private columnPumpingUnitDriverHP As Global.System.Data.DataColumn
        
        Private columnPumpingUnitDriverMaxRPM As Global.System.Data.DataColumn
        
        Private columnPumpingUnitDriverFuelRate As Global.System.Data.DataColumn
        
        Private columnPumpingUnitDriverLastOilChange As Global.System.Data.DataColumn
        
        Private columnPumpingUnitDriverLastOverhaul As Global.System.Data.DataColumn
        
        Private columnPumpingUnitDriverLastOilChangeHours As Global.System.Data.DataColumn
        
        Private columnPumpingUnitDriverLastOverhaulHours As Global.System.Data.DataColumn
        
        Private columnPumpingUnitTubingSize As Global.System.Data.DataColumn
        
        Private columnPumpingUnitBeltType As Global.System.Data.DataColumn
        
        Private columnPumpingUnitFuelBasis As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EquipmentPumpingUnitRowChanging As EquipmentPumpingUnitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EquipmentPumpingUnitRowChanged As EquipmentPumpingUnitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EquipmentPumpingUnitRowDeleting As EquipmentPumpingUnitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EquipmentPumpingUnitRowDeleted As EquipmentPumpingUnitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEquipmentPumpingUnitRow(ByVal row As EquipmentPumpingUnitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEquipmentPumpingUnitRow(ByVal parentLeaseRowByrel_Lease_EquipmentPumpingUnit As LeaseRow, ByVal _Date As Date, ByVal PumpingUnitMake As String, ByVal PumpingUnitDesignation As String, ByVal PumpingUnitSheavesDiametersGearBox As Single, ByVal PumpingUnitSheavesDiametersMotor As Single, ByVal PumpingUnitBeltsNumber As Integer, ByVal PumpingUnitBeltsLength As Single, ByVal PumpingUnitGearBoxRatio As Single, ByVal PumpingUnitPumpDepth As Single, ByVal PumpingUnitPumpDiameter As Single, ByVal PumpingUnitStrokeLength As Single, ByVal PumpingUnitAPIRodDesignation As String, ByVal PumpingUnitStrokePerMin As Single, ByVal PumpingUnitTubingAnchor As Boolean, ByVal PumpingUnitRodType As String, ByVal PumpingUnitNotes As String, ByVal Modified As Date, ByVal User As String, ByVal PumpingUnitDriverType As String, ByVal PumpingUnitDriverMake As String, ByVal PumpingUnitDriverModel As String, ByVal PumpingUnitDriverHP As Single, ByVal PumpingUnitDriverMaxRPM As Single, ByVal PumpingUnitDriverFuelRate As Single, ByVal PumpingUnitDriverLastOilChange As Date, ByVal PumpingUnitDriverLastOverhaul As Date, ByVal PumpingUnitDriverLastOilChangeHours As Single, ByVal PumpingUnitDriverLastOverhaulHours As Single, ByVal PumpingUnitTubingSize As Single, ByVal PumpingUnitBeltType As String, ByVal PumpingUnitFuelBasis As String) As EquipmentPumpingUnitRow
            Dim rowEquipmentPumpingUnitRow As EquipmentPumpingUnitRow = CType(Me.NewRow,EquipmentPumpingUnitRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, _Date, PumpingUnitMake, PumpingUnitDesignation, PumpingUnitSheavesDiametersGearBox, PumpingUnitSheavesDiametersMotor, PumpingUnitBeltsNumber, PumpingUnitBeltsLength, PumpingUnitGearBoxRatio, PumpingUnitPumpDepth, PumpingUnitPumpDiameter, PumpingUnitStrokeLength, PumpingUnitAPIRodDesignation, PumpingUnitStrokePerMin, PumpingUnitTubingAnchor, PumpingUnitRodType, PumpingUnitNotes, Modified, User, PumpingUnitDriverType, PumpingUnitDriverMake, PumpingUnitDriverModel, PumpingUnitDriverHP, PumpingUnitDriverMaxRPM, PumpingUnitDriverFuelRate, PumpingUnitDriverLastOilChange, PumpingUnitDriverLastOverhaul, PumpingUnitDriverLastOilChangeHours, PumpingUnitDriverLastOverhaulHours, PumpingUnitTubingSize, PumpingUnitBeltType, PumpingUnitFuelBasis}
            If (Not (parentLeaseRowByrel_Lease_EquipmentPumpingUnit) Is Nothing) Then
                columnValuesArray(0) = parentLeaseRowByrel_Lease_EquipmentPumpingUnit(0)
            End If
            rowEquipmentPumpingUnitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEquipmentPumpingUnitRow)
            Return rowEquipmentPumpingUnitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPropertyNumber_Date(ByVal PropertyNumber As String, ByVal _Date As Date) As EquipmentPumpingUnitRow
            Return CType(Me.Rows.Find(New Object() {PropertyNumber, _Date}),EquipmentPumpingUnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EquipmentPumpingUnitDataTable = CType(MyBase.Clone,EquipmentPumpingUnitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EquipmentPumpingUnitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPropertyNumber = MyBase.Columns("PropertyNumber")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnPumpingUnitMake = MyBase.Columns("PumpingUnitMake")
            Me.columnPumpingUnitDesignation = MyBase.Columns("PumpingUnitDesignation")
            Me.columnPumpingUnitSheavesDiametersGearBox = MyBase.Columns("PumpingUnitSheavesDiametersGearBox")
            Me.columnPumpingUnitSheavesDiametersMotor = MyBase.Columns("PumpingUnitSheavesDiametersMotor")
            Me.columnPumpingUnitBeltsNumber = MyBase.Columns("PumpingUnitBeltsNumber")
            Me.columnPumpingUnitBeltsLength = MyBase.Columns("PumpingUnitBeltsLength")
            Me.columnPumpingUnitGearBoxRatio = MyBase.Columns("PumpingUnitGearBoxRatio")
            Me.columnPumpingUnitPumpDepth = MyBase.Columns("PumpingUnitPumpDepth")
            Me.columnPumpingUnitPumpDiameter = MyBase.Columns("PumpingUnitPumpDiameter")
            Me.columnPumpingUnitStrokeLength = MyBase.Columns("PumpingUnitStrokeLength")
            Me.columnPumpingUnitAPIRodDesignation = MyBase.Columns("PumpingUnitAPIRodDesignation")
            Me.columnPumpingUnitStrokePerMin = MyBase.Columns("PumpingUnitStrokePerMin")
            Me.columnPumpingUnitTubingAnchor = MyBase.Columns("PumpingUnitTubingAnchor")
            Me.columnPumpingUnitRodType = MyBase.Columns("PumpingUnitRodType")
            Me.columnPumpingUnitNotes = MyBase.Columns("PumpingUnitNotes")
            Me.columnModified = MyBase.Columns("Modified")
            Me.columnUser = MyBase.Columns("User")
            Me.columnPumpingUnitDriverType = MyBase.Columns("PumpingUnitDriverType")
            Me.columnPumpingUnitDriverMake = MyBase.Columns("PumpingUnitDriverMake")
            Me.columnPumpingUnitDriverModel = MyBase.Columns("PumpingUnitDriverModel")
            Me.columnPumpingUnitDriverHP = MyBase.Columns("PumpingUnitDriverHP")
            Me.columnPumpingUnitDriverMaxRPM = MyBase.Columns("PumpingUnitDriverMaxRPM")
            Me.columnPumpingUnitDriverFuelRate = MyBase.Columns("PumpingUnitDriverFuelRate")
            Me.columnPumpingUnitDriverLastOilChange = MyBase.Columns("PumpingUnitDriverLastOilChange")
            Me.columnPumpingUnitDriverLastOverhaul = MyBase.Columns("PumpingUnitDriverLastOverhaul")
            Me.columnPumpingUnitDriverLastOilChangeHours = MyBase.Columns("PumpingUnitDriverLastOilChangeHours")
            Me.columnPumpingUnitDriverLastOverhaulHours = MyBase.Columns("PumpingUnitDriverLastOverhaulHours")
            Me.columnPumpingUnitTubingSize = MyBase.Columns("PumpingUnitTubingSize")
            Me.columnPumpingUnitBeltType = MyBase.Columns("PumpingUnitBeltType")
            Me.columnPumpingUnitFuelBasis = MyBase.Columns("PumpingUnitFuelBasis")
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
            Me.columnPumpingUnitMake = New Global.System.Data.DataColumn("PumpingUnitMake", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitMake)
            Me.columnPumpingUnitDesignation = New Global.System.Data.DataColumn("PumpingUnitDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitDesignation)
            Me.columnPumpingUnitSheavesDiametersGearBox = New Global.System.Data.DataColumn("PumpingUnitSheavesDiametersGearBox", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitSheavesDiametersGearBox)
            Me.columnPumpingUnitSheavesDiametersMotor = New Global.System.Data.DataColumn("PumpingUnitSheavesDiametersMotor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitSheavesDiametersMotor)
            Me.columnPumpingUnitBeltsNumber = New Global.System.Data.DataColumn("PumpingUnitBeltsNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitBeltsNumber)
            Me.columnPumpingUnitBeltsLength = New Global.System.Data.DataColumn("PumpingUnitBeltsLength", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitBeltsLength)
            Me.columnPumpingUnitGearBoxRatio = New Global.System.Data.DataColumn("PumpingUnitGearBoxRatio", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitGearBoxRatio)
            Me.columnPumpingUnitPumpDepth = New Global.System.Data.DataColumn("PumpingUnitPumpDepth", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitPumpDepth)
            Me.columnPumpingUnitPumpDiameter = New Global.System.Data.DataColumn("PumpingUnitPumpDiameter", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitPumpDiameter)
            Me.columnPumpingUnitStrokeLength = New Global.System.Data.DataColumn("PumpingUnitStrokeLength", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitStrokeLength)
            Me.columnPumpingUnitAPIRodDesignation = New Global.System.Data.DataColumn("PumpingUnitAPIRodDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitAPIRodDesignation)
            Me.columnPumpingUnitStrokePerMin = New Global.System.Data.DataColumn("PumpingUnitStrokePerMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitStrokePerMin)
            Me.columnPumpingUnitTubingAnchor = New Global.System.Data.DataColumn("PumpingUnitTubingAnchor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitTubingAnchor)
            Me.columnPumpingUnitRodType = New Global.System.Data.DataColumn("PumpingUnitRodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitRodType)
            Me.columnPumpingUnitNotes = New Global.System.Data.DataColumn("PumpingUnitNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitNotes)
            Me.columnModified = New Global.System.Data.DataColumn("Modified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModified)
            Me.columnUser = New Global.System.Data.DataColumn("User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser)
            Me.columnPumpingUnitDriverType = New Global.System.Data.DataColumn("PumpingUnitDriverType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitDriverType)
            Me.columnPumpingUnitDriverMake = New Global.System.Data.DataColumn("PumpingUnitDriverMake", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitDriverMake)
            Me.columnPumpingUnitDriverModel = New Global.System.Data.DataColumn("PumpingUnitDriverModel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitDriverModel)
            Me.columnPumpingUnitDriverHP = New Global.System.Data.DataColumn("PumpingUnitDriverHP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitDriverHP)
            Me.columnPumpingUnitDriverMaxRPM = New Global.System.Data.DataColumn("PumpingUnitDriverMaxRPM", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitDriverMaxRPM)
            Me.columnPumpingUnitDriverFuelRate = New Global.System.Data.DataColumn("PumpingUnitDriverFuelRate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitDriverFuelRate)
            Me.columnPumpingUnitDriverLastOilChange = New Global.System.Data.DataColumn("PumpingUnitDriverLastOilChange", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitDriverLastOilChange)
            Me.columnPumpingUnitDriverLastOverhaul = New Global.System.Data.DataColumn("PumpingUnitDriverLastOverhaul", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitDriverLastOverhaul)
            Me.columnPumpingUnitDriverLastOilChangeHours = New Global.System.Data.DataColumn("PumpingUnitDriverLastOilChangeHours", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitDriverLastOilChangeHours)
            Me.columnPumpingUnitDriverLastOverhaulHours = New Global.System.Data.DataColumn("PumpingUnitDriverLastOverhaulHours", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitDriverLastOverhaulHours)
            Me.columnPumpingUnitTubingSize = New Global.System.Data.DataColumn("PumpingUnitTubingSize", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitTubingSize)
            Me.columnPumpingUnitBeltType = New Global.System.Data.DataColumn("PumpingUnitBeltType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitBeltType)
            Me.columnPumpingUnitFuelBasis = New Global.System.Data.DataColumn("PumpingUnitFuelBasis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPumpingUnitFuelBasis)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPropertyNumber, Me.columnDate}, true))
            Me.columnPropertyNumber.AllowDBNull = false
            Me.columnPropertyNumber.MaxLength = 15
            Me.columnDate.AllowDBNull = false
            Me.columnPumpingUnitMake.MaxLength = 50
            Me.columnPumpingUnitDesignation.MaxLength = 50
            Me.columnPumpingUnitAPIRodDesignation.MaxLength = 10
            Me.columnPumpingUnitRodType.MaxLength = 1
            Me.columnPumpingUnitNotes.MaxLength = 255
            Me.columnUser.MaxLength = 20
            Me.columnPumpingUnitDriverType.MaxLength = 15
            Me.columnPumpingUnitDriverMake.MaxLength = 50
            Me.columnPumpingUnitDriverModel.MaxLength = 50
            Me.columnPumpingUnitBeltType.MaxLength = 50
            Me.columnPumpingUnitFuelBasis.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEquipmentPumpingUnitRow() As EquipmentPumpingUnitRow
            Return CType(Me.NewRow,EquipmentPumpingUnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EquipmentPumpingUnitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EquipmentPumpingUnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EquipmentPumpingUnitRowChanged(Me, New EquipmentPumpingUnitRowChangeEvent(CType(e.Row,EquipmentPumpingUnitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EquipmentPumpingUnitRowChanging(Me, New EquipmentPumpingUnitRowChangeEvent(CType(e.Row,EquipmentPumpingUnitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EquipmentPumpingUnitRowDeleted(Me, New EquipmentPumpingUnitRowChangeEvent(CType(e.Row,EquipmentPumpingUnitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EquipmentPumpingUnitRowDeleting(Me, New EquipmentPumpingUnitRowChangeEvent(CType(e.Row,EquipmentPumpingUnitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEquipmentPumpingUnitRow(ByVal row As EquipmentPumpingUnitRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PumpingUnitDriverLastOilChangeHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPumpingUnitDriverLastOilChangeHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PumpingUnitDriverLastOverhaulHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPumpingUnitDriverLastOverhaulHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PumpingUnitTubingSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPumpingUnitTubingSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PumpingUnitBeltTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPumpingUnitBeltType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PumpingUnitFuelBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPumpingUnitFuelBasis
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EquipmentPumpingUnitRow
            Get
                Return CType(Me.Rows(index),EquipmentPumpingUnitRow)
            End Get
        End Property
    End Class
    
End Class
