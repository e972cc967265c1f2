Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DailyCompressorDataTable
        Inherits Global.System.Data.TypedTableBase(Of DailyCompressorRow)
        
        Private columnPropertyNumber As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnInletSepPres As Global.System.Data.DataColumn
        
        Private columnSuctionPres As Global.System.Data.DataColumn
        
        Private columnSuctionTemp As Global.System.Data.DataColumn
        
        Private columnInterstagePres1 As Global.System.Data.DataColumn
        
        Private columnInterstageTemp1 As Global.System.Data.DataColumn
        
        Private columnInterstagePres2 As Global.System.Data.DataColumn
        
        Private columnInterstageTemp2 As Global.System.Data.DataColumn
        
        Private columnDischargePres As Global.System.Data.DataColumn
        
        Private columnDischargeTemp As Global.System.Data.DataColumn
        
        Private columnCoolerOutletTemp As Global.System.Data.DataColumn
        
        Private columnEngineRPM As Global.System.Data.DataColumn
        
        Private columnEnginePostTemp As Global.System.Data.DataColumn
        
        Private columnEngineManifoldTemp As Global.System.Data.DataColumn
        
        Private columnEngineTemp As Global.System.Data.DataColumn
        
        Private columnEngineOilPres As Global.System.Data.DataColumn
        
        Private columnCompFuel As Global.System.Data.DataColumn
        
        Private columnCompPumper As Global.System.Data.DataColumn
        
        Private columnCompOilPres As Global.System.Data.DataColumn
        
        Private columnMechDowntime As Global.System.Data.DataColumn
        
        Private columnMechDowntimeReason As Global.System.Data.DataColumn
        
        Private columnCondDowntime As Global.System.Data.DataColumn
        
        Private columnCondDowntimeReason As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnModified As Global.System.Data.DataColumn
        
        Private columnUser As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InterstageTemp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterstageTemp2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DischargePresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDischargePres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DischargeTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDischargeTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoolerOutletTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoolerOutletTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EngineRPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEngineRPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnginePostTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnginePostTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EngineManifoldTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEngineManifoldTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EngineTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEngineTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EngineOilPresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEngineOilPres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompFuelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompFuel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompPumperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompPumper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompOilPresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompOilPres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MechDowntimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMechDowntime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MechDowntimeReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMechDowntimeReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CondDowntimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondDowntime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CondDowntimeReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondDowntimeReason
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DailyCompressorRow
            Get
                Return CType(Me.Rows(index),DailyCompressorRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DailyCompressorRowChanging As DailyCompressorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DailyCompressorRowChanged As DailyCompressorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DailyCompressorRowDeleting As DailyCompressorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DailyCompressorRowDeleted As DailyCompressorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDailyCompressorRow(ByVal row As DailyCompressorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDailyCompressorRow(ByVal parentLeaseRowByRel_Lease_DailyCompressor As LeaseRow, ByVal _Date As Date, ByVal InletSepPres As Single, ByVal SuctionPres As Single, ByVal SuctionTemp As Single, ByVal InterstagePres1 As Single, ByVal InterstageTemp1 As Single, ByVal InterstagePres2 As Single, ByVal InterstageTemp2 As Single, ByVal DischargePres As Single, ByVal DischargeTemp As Single, ByVal CoolerOutletTemp As Single, ByVal EngineRPM As Single, ByVal EnginePostTemp As Single, ByVal EngineManifoldTemp As Single, ByVal EngineTemp As Single, ByVal EngineOilPres As Single, ByVal CompFuel As Single, ByVal CompPumper As String, ByVal CompOilPres As Single, ByVal MechDowntime As Single, ByVal MechDowntimeReason As String, ByVal CondDowntime As Single, ByVal CondDowntimeReason As String, ByVal Comments As String, ByVal Modified As Date, ByVal User As String) As DailyCompressorRow
            Dim rowDailyCompressorRow As DailyCompressorRow = CType(Me.NewRow,DailyCompressorRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, _Date, InletSepPres, SuctionPres, SuctionTemp, InterstagePres1, InterstageTemp1, InterstagePres2, InterstageTemp2, DischargePres, DischargeTemp, CoolerOutletTemp, EngineRPM, EnginePostTemp, EngineManifoldTemp, EngineTemp, EngineOilPres, CompFuel, CompPumper, CompOilPres, MechDowntime, MechDowntimeReason, CondDowntime, CondDowntimeReason, Comments, Modified, User}
            If (Not (parentLeaseRowByRel_Lease_DailyCompressor) Is Nothing) Then
                columnValuesArray(0) = parentLeaseRowByRel_Lease_DailyCompressor(0)
            End If
            rowDailyCompressorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDailyCompressorRow)
            Return rowDailyCompressorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPropertyNumber_Date(ByVal PropertyNumber As String, ByVal _Date As Date) As DailyCompressorRow
            Return CType(Me.Rows.Find(New Object() {PropertyNumber, _Date}),DailyCompressorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DailyCompressorDataTable = CType(MyBase.Clone,DailyCompressorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DailyCompressorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPropertyNumber = MyBase.Columns("PropertyNumber")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnInletSepPres = MyBase.Columns("InletSepPres")
            Me.columnSuctionPres = MyBase.Columns("SuctionPres")
            Me.columnSuctionTemp = MyBase.Columns("SuctionTemp")
            Me.columnInterstagePres1 = MyBase.Columns("InterstagePres1")
            Me.columnInterstageTemp1 = MyBase.Columns("InterstageTemp1")
            Me.columnInterstagePres2 = MyBase.Columns("InterstagePres2")
            Me.columnInterstageTemp2 = MyBase.Columns("InterstageTemp2")
            Me.columnDischargePres = MyBase.Columns("DischargePres")
            Me.columnDischargeTemp = MyBase.Columns("DischargeTemp")
            Me.columnCoolerOutletTemp = MyBase.Columns("CoolerOutletTemp")
            Me.columnEngineRPM = MyBase.Columns("EngineRPM")
            Me.columnEnginePostTemp = MyBase.Columns("EnginePostTemp")
            Me.columnEngineManifoldTemp = MyBase.Columns("EngineManifoldTemp")
            Me.columnEngineTemp = MyBase.Columns("EngineTemp")
            Me.columnEngineOilPres = MyBase.Columns("EngineOilPres")
            Me.columnCompFuel = MyBase.Columns("CompFuel")
            Me.columnCompPumper = MyBase.Columns("CompPumper")
            Me.columnCompOilPres = MyBase.Columns("CompOilPres")
            Me.columnMechDowntime = MyBase.Columns("MechDowntime")
            Me.columnMechDowntimeReason = MyBase.Columns("MechDowntimeReason")
            Me.columnCondDowntime = MyBase.Columns("CondDowntime")
            Me.columnCondDowntimeReason = MyBase.Columns("CondDowntimeReason")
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
            Me.columnInletSepPres = New Global.System.Data.DataColumn("InletSepPres", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInletSepPres)
            Me.columnSuctionPres = New Global.System.Data.DataColumn("SuctionPres", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuctionPres)
            Me.columnSuctionTemp = New Global.System.Data.DataColumn("SuctionTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuctionTemp)
            Me.columnInterstagePres1 = New Global.System.Data.DataColumn("InterstagePres1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterstagePres1)
            Me.columnInterstageTemp1 = New Global.System.Data.DataColumn("InterstageTemp1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterstageTemp1)
            Me.columnInterstagePres2 = New Global.System.Data.DataColumn("InterstagePres2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterstagePres2)
            Me.columnInterstageTemp2 = New Global.System.Data.DataColumn("InterstageTemp2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterstageTemp2)
            Me.columnDischargePres = New Global.System.Data.DataColumn("DischargePres", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDischargePres)
            Me.columnDischargeTemp = New Global.System.Data.DataColumn("DischargeTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDischargeTemp)
            Me.columnCoolerOutletTemp = New Global.System.Data.DataColumn("CoolerOutletTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoolerOutletTemp)
            Me.columnEngineRPM = New Global.System.Data.DataColumn("EngineRPM", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngineRPM)
            Me.columnEnginePostTemp = New Global.System.Data.DataColumn("EnginePostTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnginePostTemp)
            Me.columnEngineManifoldTemp = New Global.System.Data.DataColumn("EngineManifoldTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngineManifoldTemp)
            Me.columnEngineTemp = New Global.System.Data.DataColumn("EngineTemp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngineTemp)
            Me.columnEngineOilPres = New Global.System.Data.DataColumn("EngineOilPres", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngineOilPres)
            Me.columnCompFuel = New Global.System.Data.DataColumn("CompFuel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompFuel)
            Me.columnCompPumper = New Global.System.Data.DataColumn("CompPumper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompPumper)
            Me.columnCompOilPres = New Global.System.Data.DataColumn("CompOilPres", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompOilPres)
            Me.columnMechDowntime = New Global.System.Data.DataColumn("MechDowntime", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMechDowntime)
            Me.columnMechDowntimeReason = New Global.System.Data.DataColumn("MechDowntimeReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMechDowntimeReason)
            Me.columnCondDowntime = New Global.System.Data.DataColumn("CondDowntime", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCondDowntime)
            Me.columnCondDowntimeReason = New Global.System.Data.DataColumn("CondDowntimeReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCondDowntimeReason)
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
            Me.columnCompPumper.MaxLength = 20
            Me.columnMechDowntimeReason.MaxLength = 15
            Me.columnCondDowntimeReason.MaxLength = 15
            Me.columnComments.MaxLength = 255
            Me.columnUser.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDailyCompressorRow() As DailyCompressorRow
            Return CType(Me.NewRow,DailyCompressorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DailyCompressorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DailyCompressorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DailyCompressorRowChanged(Me, New DailyCompressorRowChangeEvent(CType(e.Row,DailyCompressorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DailyCompressorRowChanging(Me, New DailyCompressorRowChangeEvent(CType(e.Row,DailyCompressorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DailyCompressorRowDeleted(Me, New DailyCompressorRowChangeEvent(CType(e.Row,DailyCompressorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DailyCompressorRowDeleting(Me, New DailyCompressorRowChangeEvent(CType(e.Row,DailyCompressorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDailyCompressorRow(ByVal row As DailyCompressorRow)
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
            attribute2.FixedValue = "DailyCompressorDataTable"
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
    Partial Public Class DailyPlungerDataTable
        Inherits Global.System.Data.TypedTableBase(Of DailyPlungerRow)
        
        Private columnPropertyNumber As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnPlungerCount As Global.System.Data.DataColumn
        
        Private columnSalesTime As Global.System.Data.DataColumn
        
        Private columnCycleCount As Global.System.Data.DataColumn
        
        Private columnAvgTripTime As Global.System.Data.DataColumn
        
        Private columnOffTime As Global.System.Data.DataColumn
        
        Private columnAfterFlow As Global.System.Data.DataColumn
        
        Private columnBeforeTrip As Global.System.Data.DataColumn
        
        Private columnModified As Global.System.Data.DataColumn
        
        Private columnUser As Global.System.Data.DataColumn
        
    End Class
    
End Class
