Option Strict Off
Option Explicit On

Partial Public Class dsPumperPal
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class LeaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of LeaseRow)
        
        Private columnPropertyNumber As Global.System.Data.DataColumn
        
        Private columnLeaseName As Global.System.Data.DataColumn
        
        Private columnField As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnCounty As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnZone As Global.System.Data.DataColumn
        
        Private columnOperator As Global.System.Data.DataColumn
        
        Private columnOilPurchaser As Global.System.Data.DataColumn
        
        Private columnGasPurchaser As Global.System.Data.DataColumn
        
        Private columnProducingMethod As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnDirections As Global.System.Data.DataColumn
        
        Private columnCentralLease As Global.System.Data.DataColumn
        
        Private columnLeaseNotes As Global.System.Data.DataColumn
        
        Private columnSortOrder As Global.System.Data.DataColumn
        
        Private columnModified As Global.System.Data.DataColumn
        
        Private columnUser As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnPumperName As Global.System.Data.DataColumn
        
        Private columnChecked As Global.System.Data.DataColumn
        
        Private columnIsWell As Global.System.Data.DataColumn
        
        Private columnIsLease As Global.System.Data.DataColumn
        
        Private columnNoTanks As Global.System.Data.DataColumn
        
        Private columnTk1Desc As Global.System.Data.DataColumn
        
        Private columnTk1PurchNo As Global.System.Data.DataColumn
        
        Private columnTk2Desc As Global.System.Data.DataColumn
        
        Private columnTk2PurchNo As Global.System.Data.DataColumn
        
        Private columnTk3Desc As Global.System.Data.DataColumn
        
        Private columnTk3PurchNo As Global.System.Data.DataColumn
        
        Private columnTk4Desc As Global.System.Data.DataColumn
        
        Private columnTk4PurchNo As Global.System.Data.DataColumn
        
        Private columnTk5Desc As Global.System.Data.DataColumn
        
        Private columnTk5PurchNo As Global.System.Data.DataColumn
        
        Private columnTk6Desc As Global.System.Data.DataColumn
        
        Private columnTk6PurchNo As Global.System.Data.DataColumn
        
        Private columnTk7Desc As Global.System.Data.DataColumn
        
        Private columnTk7PurchNo As Global.System.Data.DataColumn
        
        Private columnTk8Desc As Global.System.Data.DataColumn
        
        Private columnTk8PurchNo As Global.System.Data.DataColumn
        
        Private columnTk9Desc As Global.System.Data.DataColumn
        
        Private columnTk9PurchNo As Global.System.Data.DataColumn
        
        Private columnTk10Desc As Global.System.Data.DataColumn
        
        Private columnTk10PurchNo As Global.System.Data.DataColumn
        
        Private columnTk11Desc As Global.System.Data.DataColumn
        
        Private columnTk11PurchNo As Global.System.Data.DataColumn
        
        Private columnTk12Desc As Global.System.Data.DataColumn
        
        Private columnTk12PurchNo As Global.System.Data.DataColumn
        
        Private columnGasMeterType As Global.System.Data.DataColumn
        
        Private columnGasMeterTubeDia As Global.System.Data.DataColumn
        
        Private columnGasMeterPlateSize As Global.System.Data.DataColumn
        
        Private columnCentralLeaseName As Global.System.Data.DataColumn
        
        Private columnEquipDatGasMeter As Global.System.Data.DataColumn
        
        Private columnEquipDatTanks As Global.System.Data.DataColumn
        
        Private columnEquipDatWaterMeter As Global.System.Data.DataColumn
        
        Private columnEquipDatWellTest As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChecked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsWellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsWell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsLeaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsLease
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoTanksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoTanks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk1DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk1Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk1PurchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk1PurchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk2DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk2Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk2PurchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk2PurchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk3DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk3Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk3PurchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk3PurchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk4DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk4Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk4PurchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk4PurchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk5DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk5Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk5PurchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk5PurchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk6DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk6Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk6PurchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk6PurchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk7DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk7Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk7PurchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk7PurchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk8DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk8Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk8PurchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk8PurchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk9DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk9Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk9PurchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk9PurchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk10DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk10Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk10PurchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk10PurchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk11DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk11Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk11PurchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk11PurchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk12DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk12Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tk12PurchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTk12PurchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GasMeterTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasMeterType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GasMeterTubeDiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasMeterTubeDia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GasMeterPlateSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasMeterPlateSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CentralLeaseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCentralLeaseName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatGasMeterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatGasMeter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipDatTanksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatTanks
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
        Public ReadOnly Property EquipDatWellTestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipDatWellTest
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LeaseRow
            Get
                Return CType(Me.Rows(index),LeaseRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LeaseRowChanging As LeaseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LeaseRowChanged As LeaseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LeaseRowDeleting As LeaseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LeaseRowDeleted As LeaseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddLeaseRow(ByVal row As LeaseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddLeaseRow( _
                    ByVal PropertyNumber As String,  _
                    ByVal LeaseName As String,  _
                    ByVal Field As String,  _
                    ByVal Location As String,  _
                    ByVal County As String,  _
                    ByVal State As String,  _
                    ByVal Zone As String,  _
                    ByVal _Operator As String,  _
                    ByVal OilPurchaser As String,  _
                    ByVal GasPurchaser As String,  _
                    ByVal ProducingMethod As String,  _
                    ByVal Status As String,  _
                    ByVal Directions As String,  _
                    ByVal CentralLease As String,  _
                    ByVal LeaseNotes As String,  _
                    ByVal SortOrder As Integer,  _
                    ByVal Modified As Date,  _
                    ByVal User As String,  _
                    ByVal IsActive As Boolean,  _
                    ByVal PumperName As String,  _
                    ByVal Checked As Boolean,  _
                    ByVal IsWell As Boolean,  _
                    ByVal IsLease As Boolean,  _
                    ByVal NoTanks As Integer,  _
                    ByVal Tk1Desc As String,  _
                    ByVal Tk1PurchNo As String,  _
                    ByVal Tk2Desc As String,  _
                    ByVal Tk2PurchNo As String,  _
                    ByVal Tk3Desc As String,  _
                    ByVal Tk3PurchNo As String,  _
                    ByVal Tk4Desc As String,  _
                    ByVal Tk4PurchNo As String,  _
                    ByVal Tk5Desc As String,  _
                    ByVal Tk5PurchNo As String,  _
                    ByVal Tk6Desc As String,  _
                    ByVal Tk6PurchNo As String,  _
                    ByVal Tk7Desc As String,  _
                    ByVal Tk7PurchNo As String,  _
                    ByVal Tk8Desc As String,  _
                    ByVal Tk8PurchNo As String,  _
                    ByVal Tk9Desc As String,  _
                    ByVal Tk9PurchNo As String,  _
                    ByVal Tk10Desc As String,  _
                    ByVal Tk10PurchNo As String,  _
                    ByVal Tk11Desc As String,  _
                    ByVal Tk11PurchNo As String,  _
                    ByVal Tk12Desc As String,  _
                    ByVal Tk12PurchNo As String,  _
                    ByVal GasMeterType As String,  _
                    ByVal GasMeterTubeDia As Single,  _
                    ByVal GasMeterPlateSize As Single,  _
                    ByVal CentralLeaseName As String,  _
                    ByVal EquipDatGasMeter As Boolean,  _
                    ByVal EquipDatTanks As Boolean,  _
                    ByVal EquipDatWaterMeter As Boolean,  _
                    ByVal EquipDatWellTest As Boolean) As LeaseRow
            Dim rowLeaseRow As LeaseRow = CType(Me.NewRow,LeaseRow)
            Dim columnValuesArray() As Object = New Object() {PropertyNumber, LeaseName, Field, Location, County, State, Zone, _Operator, OilPurchaser, GasPurchaser, ProducingMethod, Status, Directions, CentralLease, LeaseNotes, SortOrder, Modified, User, IsActive, PumperName, Checked, IsWell, IsLease, NoTanks, Tk1Desc, Tk1PurchNo, Tk2Desc, Tk2PurchNo, Tk3Desc, Tk3PurchNo, Tk4Desc, Tk4PurchNo, Tk5Desc, Tk5PurchNo, Tk6Desc, Tk6PurchNo, Tk7Desc, Tk7PurchNo, Tk8Desc, Tk8PurchNo, Tk9Desc, Tk9PurchNo, Tk10Desc, Tk10PurchNo, Tk11Desc, Tk11PurchNo, Tk12Desc, Tk12PurchNo, GasMeterType, GasMeterTubeDia, GasMeterPlateSize, CentralLeaseName, EquipDatGasMeter, EquipDatTanks, EquipDatWaterMeter, EquipDatWellTest}
            rowLeaseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLeaseRow)
            Return rowLeaseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddLeaseRow( _
                    ByVal PropertyNumber As String,  _
                    ByVal LeaseName As String,  _
                    ByVal Field As String,  _
                    ByVal Location As String,  _
                    ByVal County As String,  _
                    ByVal State As String,  _
                    ByVal Zone As String,  _
                    ByVal _Operator As String,  _
                    ByVal OilPurchaser As String,  _
                    ByVal GasPurchaser As String,  _
                    ByVal ProducingMethod As String,  _
                    ByVal Status As String,  _
                    ByVal Directions As String,  _
                    ByVal CentralLease As String,  _
                    ByVal LeaseNotes As String,  _
                    ByVal SortOrder As Integer,  _
                    ByVal Modified As Date,  _
                    ByVal User As String,  _
                    ByVal IsActive As Boolean,  _
                    ByVal PumperName As String,  _
                    ByVal Checked As Boolean,  _
                    ByVal IsWell As Boolean,  _
                    ByVal IsLease As Boolean,  _
                    ByVal NoTanks As Integer,  _
                    ByVal Tk1Desc As String,  _
                    ByVal Tk1PurchNo As String,  _
                    ByVal Tk2Desc As String,  _
                    ByVal Tk2PurchNo As String,  _
                    ByVal Tk3Desc As String,  _
                    ByVal Tk3PurchNo As String,  _
                    ByVal Tk4Desc As String,  _
                    ByVal Tk4PurchNo As String,  _
                    ByVal Tk5Desc As String,  _
                    ByVal Tk5PurchNo As String,  _
                    ByVal Tk6Desc As String,  _
                    ByVal Tk6PurchNo As String,  _
                    ByVal Tk7Desc As String,  _
                    ByVal Tk7PurchNo As String,  _
                    ByVal Tk8Desc As String,  _
                    ByVal Tk8PurchNo As String,  _
                    ByVal Tk9Desc As String,  _
                    ByVal Tk9PurchNo As String,  _
                    ByVal Tk10Desc As String,  _
                    ByVal Tk10PurchNo As String,  _
                    ByVal Tk11Desc As String,  _
                    ByVal Tk11PurchNo As String,  _
                    ByVal Tk12Desc As String,  _
                    ByVal Tk12PurchNo As String,  _
                    ByVal GasMeterType As String,  _
                    ByVal GasMeterTubeDia As Single,  _
                    ByVal GasMeterPlateSize As Single) As LeaseRow
            Dim rowLeaseRow As LeaseRow = CType(Me.NewRow,LeaseRow)
            Dim columnValuesArray() As Object = New Object() {PropertyNumber, LeaseName, Field, Location, County, State, Zone, _Operator, OilPurchaser, GasPurchaser, ProducingMethod, Status, Directions, CentralLease, LeaseNotes, SortOrder, Modified, User, IsActive, PumperName, Checked, IsWell, IsLease, NoTanks, Tk1Desc, Tk1PurchNo, Tk2Desc, Tk2PurchNo, Tk3Desc, Tk3PurchNo, Tk4Desc, Tk4PurchNo, Tk5Desc, Tk5PurchNo, Tk6Desc, Tk6PurchNo, Tk7Desc, Tk7PurchNo, Tk8Desc, Tk8PurchNo, Tk9Desc, Tk9PurchNo, Tk10Desc, Tk10PurchNo, Tk11Desc, Tk11PurchNo, Tk12Desc, Tk12PurchNo, GasMeterType, GasMeterTubeDia, GasMeterPlateSize, Nothing, Nothing, Nothing, Nothing, Nothing}
            rowLeaseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLeaseRow)
            Return rowLeaseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPropertyNumber(ByVal PropertyNumber As String) As LeaseRow
            Return CType(Me.Rows.Find(New Object() {PropertyNumber}),LeaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LeaseDataTable = CType(MyBase.Clone,LeaseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LeaseDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPropertyNumber = MyBase.Columns("PropertyNumber")
            Me.columnLeaseName = MyBase.Columns("LeaseName")
            Me.columnField = MyBase.Columns("Field")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnCounty = MyBase.Columns("County")
            Me.columnState = MyBase.Columns("State")
            Me.columnZone = MyBase.Columns("Zone")
            Me.columnOperator = MyBase.Columns("Operator")
            Me.columnOilPurchaser = MyBase.Columns("OilPurchaser")
            Me.columnGasPurchaser = MyBase.Columns("GasPurchaser")
            Me.columnProducingMethod = MyBase.Columns("ProducingMethod")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnDirections = MyBase.Columns("Directions")
            Me.columnCentralLease = MyBase.Columns("CentralLease")
            Me.columnLeaseNotes = MyBase.Columns("LeaseNotes")
            Me.columnSortOrder = MyBase.Columns("SortOrder")
            Me.columnModified = MyBase.Columns("Modified")
            Me.columnUser = MyBase.Columns("User")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnPumperName = MyBase.Columns("PumperName")
            Me.columnChecked = MyBase.Columns("Checked")
            Me.columnIsWell = MyBase.Columns("IsWell")
            Me.columnIsLease = MyBase.Columns("IsLease")
            Me.columnNoTanks = MyBase.Columns("NoTanks")
            Me.columnTk1Desc = MyBase.Columns("Tk1Desc")
            Me.columnTk1PurchNo = MyBase.Columns("Tk1PurchNo")
            Me.columnTk2Desc = MyBase.Columns("Tk2Desc")
            Me.columnTk2PurchNo = MyBase.Columns("Tk2PurchNo")
            Me.columnTk3Desc = MyBase.Columns("Tk3Desc")
            Me.columnTk3PurchNo = MyBase.Columns("Tk3PurchNo")
            Me.columnTk4Desc = MyBase.Columns("Tk4Desc")
            Me.columnTk4PurchNo = MyBase.Columns("Tk4PurchNo")
            Me.columnTk5Desc = MyBase.Columns("Tk5Desc")
            Me.columnTk5PurchNo = MyBase.Columns("Tk5PurchNo")
            Me.columnTk6Desc = MyBase.Columns("Tk6Desc")
            Me.columnTk6PurchNo = MyBase.Columns("Tk6PurchNo")
            Me.columnTk7Desc = MyBase.Columns("Tk7Desc")
            Me.columnTk7PurchNo = MyBase.Columns("Tk7PurchNo")
            Me.columnTk8Desc = MyBase.Columns("Tk8Desc")
            Me.columnTk8PurchNo = MyBase.Columns("Tk8PurchNo")
            Me.columnTk9Desc = MyBase.Columns("Tk9Desc")
            Me.columnTk9PurchNo = MyBase.Columns("Tk9PurchNo")
            Me.columnTk10Desc = MyBase.Columns("Tk10Desc")
            Me.columnTk10PurchNo = MyBase.Columns("Tk10PurchNo")
            Me.columnTk11Desc = MyBase.Columns("Tk11Desc")
            Me.columnTk11PurchNo = MyBase.Columns("Tk11PurchNo")
            Me.columnTk12Desc = MyBase.Columns("Tk12Desc")
            Me.columnTk12PurchNo = MyBase.Columns("Tk12PurchNo")
            Me.columnGasMeterType = MyBase.Columns("GasMeterType")
            Me.columnGasMeterTubeDia = MyBase.Columns("GasMeterTubeDia")
            Me.columnGasMeterPlateSize = MyBase.Columns("GasMeterPlateSize")
            Me.columnCentralLeaseName = MyBase.Columns("CentralLeaseName")
            Me.columnEquipDatGasMeter = MyBase.Columns("EquipDatGasMeter")
            Me.columnEquipDatTanks = MyBase.Columns("EquipDatTanks")
            Me.columnEquipDatWaterMeter = MyBase.Columns("EquipDatWaterMeter")
            Me.columnEquipDatWellTest = MyBase.Columns("EquipDatWellTest")
        End Sub
        
    End Class
    
End Class
