Option Strict Off
Option Explicit On

Partial Public Class dsPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EquipmentDataCollectedDataTable
        Inherits Global.System.Data.TypedTableBase(Of EquipmentDataCollectedRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatRunTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatRunTickets
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatWaterHaulsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatWaterHauls
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatCompressorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatCompressor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatPlungerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatPlunger
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatDehydratorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatDehydrator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatWellTestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatWellTest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatOther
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
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatGasMeterOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatGasMeterOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatTanksOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatTanksOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatWellheadOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatWellheadOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatRunTicketsOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatRunTicketsOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatWaterHaulsOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatWaterHaulsOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatCompressorOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatCompressorOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatPlungerOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatPlungerOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatDehydratorOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatDehydratorOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatWellTestOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatWellTestOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatStatusOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatStatusOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatOtherOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatOtherOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WelltestOilReqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWelltestOilReq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WelltestWaterReqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWelltestWaterReq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WelltestGasReqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWelltestGasReq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatWaterMeterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatWaterMeter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatWaterMeterOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatWaterMeterOrder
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EquipmentDataCollectedRow
            Get
                Return CType(Me.Rows(index),EquipmentDataCollectedRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EquipmentDataCollectedRowChanging As EquipmentDataCollectedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EquipmentDataCollectedRowChanged As EquipmentDataCollectedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EquipmentDataCollectedRowDeleting As EquipmentDataCollectedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EquipmentDataCollectedRowDeleted As EquipmentDataCollectedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEquipmentDataCollectedRow(ByVal row As EquipmentDataCollectedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEquipmentDataCollectedRow(ByVal parentLeaseRowByrelLease_DataCollected As LeaseRow, ByVal _Date As Date, ByVal EquipDatGasMeter As Boolean, ByVal EquipDatTanks As Boolean, ByVal EquipDatWellhead As Boolean, ByVal EquipDatRunTickets As Boolean, ByVal EquipDatWaterHauls As Boolean, ByVal EquipDatCompressor As Boolean, ByVal EquipDatPlunger As Boolean, ByVal EquipDatDehydrator As Boolean, ByVal EquipDatWellTest As Boolean, ByVal EquipDatStatus As Boolean, ByVal EquipDatOther As Boolean, ByVal Modified As Date, ByVal User As String, ByVal IsActive As Boolean, ByVal EquipDatGasMeterOrder As Integer, ByVal EquipDatTanksOrder As Integer, ByVal EquipDatWellheadOrder As Integer, ByVal EquipDatRunTicketsOrder As Integer, ByVal EquipDatWaterHaulsOrder As Integer, ByVal EquipDatCompressorOrder As Integer, ByVal EquipDatPlungerOrder As Integer, ByVal EquipDatDehydratorOrder As Integer, ByVal EquipDatWellTestOrder As Integer, ByVal EquipDatStatusOrder As Integer, ByVal EquipDatOtherOrder As Integer, ByVal WelltestOilReq As Boolean, ByVal WelltestWaterReq As Boolean, ByVal WelltestGasReq As Boolean, ByVal EquipDatWaterMeter As Boolean, ByVal EquipDatWaterMeterOrder As Integer) As EquipmentDataCollectedRow
            Dim rowEquipmentDataCollectedRow As EquipmentDataCollectedRow = CType(Me.NewRow,EquipmentDataCollectedRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, _Date, EquipDatGasMeter, EquipDatTanks, EquipDatWellhead, EquipDatRunTickets, EquipDatWaterHauls, EquipDatCompressor, EquipDatPlunger, EquipDatDehydrator, EquipDatWellTest, EquipDatStatus, EquipDatOther, Modified, User, IsActive, EquipDatGasMeterOrder, EquipDatTanksOrder, EquipDatWellheadOrder, EquipDatRunTicketsOrder, EquipDatWaterHaulsOrder, EquipDatCompressorOrder, EquipDatPlungerOrder, EquipDatDehydratorOrder, EquipDatWellTestOrder, EquipDatStatusOrder, EquipDatOtherOrder, WelltestOilReq, WelltestWaterReq, WelltestGasReq, EquipDatWaterMeter, EquipDatWaterMeterOrder}
            If (Not (parentLeaseRowByrelLease_DataCollected) Is Nothing) Then
                columnValuesArray(0) = parentLeaseRowByrelLease_DataCollected(0)
            End If
            rowEquipmentDataCollectedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEquipmentDataCollectedRow)
            Return rowEquipmentDataCollectedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPropertyNumber_Date(ByVal PropertyNumber As String, ByVal _Date As Date) As EquipmentDataCollectedRow
            Return CType(Me.Rows.Find(New Object() {PropertyNumber, _Date}),EquipmentDataCollectedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EquipmentDataCollectedDataTable = CType(MyBase.Clone,EquipmentDataCollectedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EquipmentDataCollectedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPropertyNumber = MyBase.Columns("PropertyNumber")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnEquipDatGasMeter = MyBase.Columns("EquipDatGasMeter")
            Me.columnEquipDatTanks = MyBase.Columns("EquipDatTanks")
            Me.columnEquipDatWellhead = MyBase.Columns("EquipDatWellhead")
            Me.columnEquipDatRunTickets = MyBase.Columns("EquipDatRunTickets")
            Me.columnEquipDatWaterHauls = MyBase.Columns("EquipDatWaterHauls")
            Me.columnEquipDatCompressor = MyBase.Columns("EquipDatCompressor")
            Me.columnEquipDatPlunger = MyBase.Columns("EquipDatPlunger")
            Me.columnEquipDatDehydrator = MyBase.Columns("EquipDatDehydrator")
            Me.columnEquipDatWellTest = MyBase.Columns("EquipDatWellTest")
            Me.columnEquipDatStatus = MyBase.Columns("EquipDatStatus")
            Me.columnEquipDatOther = MyBase.Columns("EquipDatOther")
            Me.columnModified = MyBase.Columns("Modified")
            Me.columnUser = MyBase.Columns("User")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnEquipDatGasMeterOrder = MyBase.Columns("EquipDatGasMeterOrder")
            Me.columnEquipDatTanksOrder = MyBase.Columns("EquipDatTanksOrder")
            Me.columnEquipDatWellheadOrder = MyBase.Columns("EquipDatWellheadOrder")
            Me.columnEquipDatRunTicketsOrder = MyBase.Columns("EquipDatRunTicketsOrder")
            Me.columnEquipDatWaterHaulsOrder = MyBase.Columns("EquipDatWaterHaulsOrder")
            Me.columnEquipDatCompressorOrder = MyBase.Columns("EquipDatCompressorOrder")
            Me.columnEquipDatPlungerOrder = MyBase.Columns("EquipDatPlungerOrder")
            Me.columnEquipDatDehydratorOrder = MyBase.Columns("EquipDatDehydratorOrder")
            Me.columnEquipDatWellTestOrder = MyBase.Columns("EquipDatWellTestOrder")
            Me.columnEquipDatStatusOrder = MyBase.Columns("EquipDatStatusOrder")
            Me.columnEquipDatOtherOrder = MyBase.Columns("EquipDatOtherOrder")
            Me.columnWelltestOilReq = MyBase.Columns("WelltestOilReq")
            Me.columnWelltestWaterReq = MyBase.Columns("WelltestWaterReq")
            Me.columnWelltestGasReq = MyBase.Columns("WelltestGasReq")
            Me.columnEquipDatWaterMeter = MyBase.Columns("EquipDatWaterMeter")
            Me.columnEquipDatWaterMeterOrder = MyBase.Columns("EquipDatWaterMeterOrder")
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
            Me.columnEquipDatGasMeter = New Global.System.Data.DataColumn("EquipDatGasMeter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatGasMeter)
            Me.columnEquipDatTanks = New Global.System.Data.DataColumn("EquipDatTanks", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatTanks)
            Me.columnEquipDatWellhead = New Global.System.Data.DataColumn("EquipDatWellhead", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatWellhead)
            Me.columnEquipDatRunTickets = New Global.System.Data.DataColumn("EquipDatRunTickets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatRunTickets)
            Me.columnEquipDatWaterHauls = New Global.System.Data.DataColumn("EquipDatWaterHauls", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatWaterHauls)
            Me.columnEquipDatCompressor = New Global.System.Data.DataColumn("EquipDatCompressor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatCompressor)
            Me.columnEquipDatPlunger = New Global.System.Data.DataColumn("EquipDatPlunger", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatPlunger)
            Me.columnEquipDatDehydrator = New Global.System.Data.DataColumn("EquipDatDehydrator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatDehydrator)
            Me.columnEquipDatWellTest = New Global.System.Data.DataColumn("EquipDatWellTest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatWellTest)
            Me.columnEquipDatStatus = New Global.System.Data.DataColumn("EquipDatStatus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatStatus)
            Me.columnEquipDatOther = New Global.System.Data.DataColumn("EquipDatOther", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatOther)
            Me.columnModified = New Global.System.Data.DataColumn("Modified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModified)
            Me.columnUser = New Global.System.Data.DataColumn("User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnEquipDatGasMeterOrder = New Global.System.Data.DataColumn("EquipDatGasMeterOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatGasMeterOrder)
            Me.columnEquipDatTanksOrder = New Global.System.Data.DataColumn("EquipDatTanksOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatTanksOrder)
            Me.columnEquipDatWellheadOrder = New Global.System.Data.DataColumn("EquipDatWellheadOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatWellheadOrder)
            Me.columnEquipDatRunTicketsOrder = New Global.System.Data.DataColumn("EquipDatRunTicketsOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatRunTicketsOrder)
            Me.columnEquipDatWaterHaulsOrder = New Global.System.Data.DataColumn("EquipDatWaterHaulsOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatWaterHaulsOrder)
            Me.columnEquipDatCompressorOrder = New Global.System.Data.DataColumn("EquipDatCompressorOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatCompressorOrder)
            Me.columnEquipDatPlungerOrder = New Global.System.Data.DataColumn("EquipDatPlungerOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatPlungerOrder)
            Me.columnEquipDatDehydratorOrder = New Global.System.Data.DataColumn("EquipDatDehydratorOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatDehydratorOrder)
            Me.columnEquipDatWellTestOrder = New Global.System.Data.DataColumn("EquipDatWellTestOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatWellTestOrder)
            Me.columnEquipDatStatusOrder = New Global.System.Data.DataColumn("EquipDatStatusOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatStatusOrder)
            Me.columnEquipDatOtherOrder = New Global.System.Data.DataColumn("EquipDatOtherOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatOtherOrder)
            Me.columnWelltestOilReq = New Global.System.Data.DataColumn("WelltestOilReq", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWelltestOilReq)
            Me.columnWelltestWaterReq = New Global.System.Data.DataColumn("WelltestWaterReq", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWelltestWaterReq)
            Me.columnWelltestGasReq = New Global.System.Data.DataColumn("WelltestGasReq", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWelltestGasReq)
            Me.columnEquipDatWaterMeter = New Global.System.Data.DataColumn("EquipDatWaterMeter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatWaterMeter)
            Me.columnEquipDatWaterMeterOrder = New Global.System.Data.DataColumn("EquipDatWaterMeterOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipDatWaterMeterOrder)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPropertyNumber, Me.columnDate}, true))
            Me.columnPropertyNumber.AllowDBNull = false
            Me.columnPropertyNumber.MaxLength = 15
            Me.columnDate.AllowDBNull = false
            Me.columnEquipDatGasMeter.DefaultValue = false
            Me.columnEquipDatTanks.DefaultValue = false
            Me.columnEquipDatWellhead.DefaultValue = false
            Me.columnEquipDatRunTickets.DefaultValue = false
            Me.columnEquipDatWaterHauls.DefaultValue = false
            Me.columnEquipDatCompressor.DefaultValue = false
            Me.columnEquipDatPlunger.DefaultValue = false
            Me.columnEquipDatDehydrator.DefaultValue = false
            Me.columnEquipDatWellTest.DefaultValue = false
            Me.columnEquipDatStatus.DefaultValue = false
            Me.columnEquipDatOther.DefaultValue = false
            Me.columnUser.MaxLength = 20
            Me.columnIsActive.DefaultValue = true
            Me.columnEquipDatWaterMeter.DefaultValue = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEquipmentDataCollectedRow() As EquipmentDataCollectedRow
            Return CType(Me.NewRow,EquipmentDataCollectedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EquipmentDataCollectedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EquipmentDataCollectedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EquipmentDataCollectedRowChanged(Me, New EquipmentDataCollectedRowChangeEvent(CType(e.Row,EquipmentDataCollectedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EquipmentDataCollectedRowChanging(Me, New EquipmentDataCollectedRowChangeEvent(CType(e.Row,EquipmentDataCollectedRow), e.Action))
        End Sub
        
    End Class
    
End Class
