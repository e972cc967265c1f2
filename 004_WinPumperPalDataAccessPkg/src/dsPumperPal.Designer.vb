Option Strict Off
Option Explicit On


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsPumperPal"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsPumperPal
    Inherits Global.System.Data.DataSet
    
    Private tableLease As LeaseDataTable
    
    Private tableDaily As DailyDataTable
    
    Private tableDailyTicket As DailyTicketDataTable
    
    Private tableDailyWellTest As DailyWellTestDataTable
    
    Private tableDailyStatus As DailyStatusDataTable
    
    Private tableDailyPlunger As DailyPlungerDataTable
    
    Private tableDailyCompressor As DailyCompressorDataTable
    
    Private tablePumper As PumperDataTable
    
    Private tableCompany As CompanyDataTable
    
    Private tableInfo As InfoDataTable
    
    Private tableMonthly As MonthlyDataTable
    
    Private tableEquipmentDataCollected As EquipmentDataCollectedDataTable
    
    Private tableEquipmentGasMeter As EquipmentGasMeterDataTable
    
    Private tableEquipmentTank As EquipmentTankDataTable
    
    Private tableLease2 As Lease2DataTable
    
    Private tableGaugeSheet As GaugeSheetDataTable
    
    Private relationrelLease_Daily As Global.System.Data.DataRelation
    
    Private relationrelLease_Monthly As Global.System.Data.DataRelation
    
    Private relationrelLease_DataCollected As Global.System.Data.DataRelation
    
    Private relationrelLease_GaugeSheet As Global.System.Data.DataRelation
    
    Private relationrelLease_Lease2 As Global.System.Data.DataRelation
    
    Private relationLease_DailyTicket As Global.System.Data.DataRelation
    
    Private relationLease_DailyWellTest As Global.System.Data.DataRelation
    
    Private relationLease_DailyPlunger As Global.System.Data.DataRelation
    
    Private relationLease_DailyCompressor As Global.System.Data.DataRelation
    
    Private relationLease_DailyStatus As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Lease")) Is Nothing) Then
                MyBase.Tables.Add(New LeaseDataTable(ds.Tables("Lease")))
            End If
            If (Not (ds.Tables("Daily")) Is Nothing) Then
                MyBase.Tables.Add(New DailyDataTable(ds.Tables("Daily")))
            End If
            If (Not (ds.Tables("DailyTicket")) Is Nothing) Then
                MyBase.Tables.Add(New DailyTicketDataTable(ds.Tables("DailyTicket")))
            End If
            If (Not (ds.Tables("DailyWellTest")) Is Nothing) Then
                MyBase.Tables.Add(New DailyWellTestDataTable(ds.Tables("DailyWellTest")))
            End If
            If (Not (ds.Tables("DailyStatus")) Is Nothing) Then
                MyBase.Tables.Add(New DailyStatusDataTable(ds.Tables("DailyStatus")))
            End If
            If (Not (ds.Tables("DailyPlunger")) Is Nothing) Then
                MyBase.Tables.Add(New DailyPlungerDataTable(ds.Tables("DailyPlunger")))
            End If
            If (Not (ds.Tables("DailyCompressor")) Is Nothing) Then
                MyBase.Tables.Add(New DailyCompressorDataTable(ds.Tables("DailyCompressor")))
            End If
            If (Not (ds.Tables("Pumper")) Is Nothing) Then
                MyBase.Tables.Add(New PumperDataTable(ds.Tables("Pumper")))
            End If
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
            End If
            If (Not (ds.Tables("Info")) Is Nothing) Then
                MyBase.Tables.Add(New InfoDataTable(ds.Tables("Info")))
            End If
            If (Not (ds.Tables("Monthly")) Is Nothing) Then
                MyBase.Tables.Add(New MonthlyDataTable(ds.Tables("Monthly")))
            End If
            If (Not (ds.Tables("EquipmentDataCollected")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentDataCollectedDataTable(ds.Tables("EquipmentDataCollected")))
            End If
            If (Not (ds.Tables("EquipmentGasMeter")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentGasMeterDataTable(ds.Tables("EquipmentGasMeter")))
            End If
            If (Not (ds.Tables("EquipmentTank")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentTankDataTable(ds.Tables("EquipmentTank")))
            End If
            If (Not (ds.Tables("Lease2")) Is Nothing) Then
                MyBase.Tables.Add(New Lease2DataTable(ds.Tables("Lease2")))
            End If
            If (Not (ds.Tables("GaugeSheet")) Is Nothing) Then
                MyBase.Tables.Add(New GaugeSheetDataTable(ds.Tables("GaugeSheet")))
            End If
            If (Not (ds.Tables("TankTable")) Is Nothing) Then
                MyBase.Tables.Add(New TankTableDataTable(ds.Tables("TankTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lease() As LeaseDataTable
        Get
            Return Me.tableLease
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Daily() As DailyDataTable
        Get
            Return Me.tableDaily
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DailyTicket() As DailyTicketDataTable
        Get
            Return Me.tableDailyTicket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DailyWellTest() As DailyWellTestDataTable
        Get
            Return Me.tableDailyWellTest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DailyStatus() As DailyStatusDataTable
        Get
            Return Me.tableDailyStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DailyPlunger() As DailyPlungerDataTable
        Get
            Return Me.tableDailyPlunger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DailyCompressor() As DailyCompressorDataTable
        Get
            Return Me.tableDailyCompressor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pumper() As PumperDataTable
        Get
            Return Me.tablePumper
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Company() As CompanyDataTable
        Get
            Return Me.tableCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Info() As InfoDataTable
        Get
            Return Me.tableInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Monthly() As MonthlyDataTable
        Get
            Return Me.tableMonthly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EquipmentDataCollected() As EquipmentDataCollectedDataTable
        Get
            Return Me.tableEquipmentDataCollected
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EquipmentGasMeter() As EquipmentGasMeterDataTable
        Get
            Return Me.tableEquipmentGasMeter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EquipmentTank() As EquipmentTankDataTable
        Get
            Return Me.tableEquipmentTank
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lease2() As Lease2DataTable
        Get
            Return Me.tableLease2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GaugeSheet() As GaugeSheetDataTable
        Get
            Return Me.tableGaugeSheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsPumperPal = CType(MyBase.Clone,dsPumperPal)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Lease")) Is Nothing) Then
                MyBase.Tables.Add(New LeaseDataTable(ds.Tables("Lease")))
            End If
            If (Not (ds.Tables("Daily")) Is Nothing) Then
                MyBase.Tables.Add(New DailyDataTable(ds.Tables("Daily")))
            End If
            If (Not (ds.Tables("DailyTicket")) Is Nothing) Then
                MyBase.Tables.Add(New DailyTicketDataTable(ds.Tables("DailyTicket")))
            End If
            If (Not (ds.Tables("DailyWellTest")) Is Nothing) Then
                MyBase.Tables.Add(New DailyWellTestDataTable(ds.Tables("DailyWellTest")))
            End If
            If (Not (ds.Tables("DailyStatus")) Is Nothing) Then
                MyBase.Tables.Add(New DailyStatusDataTable(ds.Tables("DailyStatus")))
            End If
            If (Not (ds.Tables("DailyPlunger")) Is Nothing) Then
                MyBase.Tables.Add(New DailyPlungerDataTable(ds.Tables("DailyPlunger")))
            End If
            If (Not (ds.Tables("DailyCompressor")) Is Nothing) Then
                MyBase.Tables.Add(New DailyCompressorDataTable(ds.Tables("DailyCompressor")))
            End If
            If (Not (ds.Tables("Pumper")) Is Nothing) Then
                MyBase.Tables.Add(New PumperDataTable(ds.Tables("Pumper")))
            End If
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
            End If
            If (Not (ds.Tables("Info")) Is Nothing) Then
                MyBase.Tables.Add(New InfoDataTable(ds.Tables("Info")))
            End If
            If (Not (ds.Tables("Monthly")) Is Nothing) Then
                MyBase.Tables.Add(New MonthlyDataTable(ds.Tables("Monthly")))
            End If
            If (Not (ds.Tables("EquipmentDataCollected")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentDataCollectedDataTable(ds.Tables("EquipmentDataCollected")))
            End If
            If (Not (ds.Tables("EquipmentGasMeter")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentGasMeterDataTable(ds.Tables("EquipmentGasMeter")))
            End If
            If (Not (ds.Tables("EquipmentTank")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentTankDataTable(ds.Tables("EquipmentTank")))
            End If
            If (Not (ds.Tables("Lease2")) Is Nothing) Then
                MyBase.Tables.Add(New Lease2DataTable(ds.Tables("Lease2")))
            End If
            If (Not (ds.Tables("GaugeSheet")) Is Nothing) Then
                MyBase.Tables.Add(New GaugeSheetDataTable(ds.Tables("GaugeSheet")))
            End If
            If (Not (ds.Tables("TankTable")) Is Nothing) Then
                MyBase.Tables.Add(New TankTableDataTable(ds.Tables("TankTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLease = CType(MyBase.Tables("Lease"),LeaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLease) Is Nothing) Then
                Me.tableLease.InitVars
            End If
        End If
        Me.tableDaily = CType(MyBase.Tables("Daily"),DailyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaily) Is Nothing) Then
                Me.tableDaily.InitVars
            End If
        End If
        Me.tableDailyTicket = CType(MyBase.Tables("DailyTicket"),DailyTicketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyTicket) Is Nothing) Then
                Me.tableDailyTicket.InitVars
            End If
        End If
        Me.tableDailyWellTest = CType(MyBase.Tables("DailyWellTest"),DailyWellTestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyWellTest) Is Nothing) Then
                Me.tableDailyWellTest.InitVars
            End If
        End If
        Me.tableDailyStatus = CType(MyBase.Tables("DailyStatus"),DailyStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyStatus) Is Nothing) Then
                Me.tableDailyStatus.InitVars
            End If
        End If
        Me.tableDailyPlunger = CType(MyBase.Tables("DailyPlunger"),DailyPlungerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyPlunger) Is Nothing) Then
                Me.tableDailyPlunger.InitVars
            End If
        End If
        Me.tableDailyCompressor = CType(MyBase.Tables("DailyCompressor"),DailyCompressorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyCompressor) Is Nothing) Then
                Me.tableDailyCompressor.InitVars
            End If
        End If
        Me.tablePumper = CType(MyBase.Tables("Pumper"),PumperDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePumper) Is Nothing) Then
                Me.tablePumper.InitVars
            End If
        End If
        Me.tableCompany = CType(MyBase.Tables("Company"),CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompany) Is Nothing) Then
                Me.tableCompany.InitVars
            End If
        End If
        Me.tableInfo = CType(MyBase.Tables("Info"),InfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInfo) Is Nothing) Then
                Me.tableInfo.InitVars
            End If
        End If
        Me.tableMonthly = CType(MyBase.Tables("Monthly"),MonthlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonthly) Is Nothing) Then
                Me.tableMonthly.InitVars
            End If
        End If
        Me.tableEquipmentDataCollected = CType(MyBase.Tables("EquipmentDataCollected"),EquipmentDataCollectedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentDataCollected) Is Nothing) Then
                Me.tableEquipmentDataCollected.InitVars
            End If
        End If
        Me.tableEquipmentGasMeter = CType(MyBase.Tables("EquipmentGasMeter"),EquipmentGasMeterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentGasMeter) Is Nothing) Then
                Me.tableEquipmentGasMeter.InitVars
            End If
        End If
        Me.tableEquipmentTank = CType(MyBase.Tables("EquipmentTank"),EquipmentTankDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentTank) Is Nothing) Then
                Me.tableEquipmentTank.InitVars
            End If
        End If
        Me.tableLease2 = CType(MyBase.Tables("Lease2"),Lease2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableLease2) Is Nothing) Then
                Me.tableLease2.InitVars
            End If
        End If
        Me.tableGaugeSheet = CType(MyBase.Tables("GaugeSheet"),GaugeSheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGaugeSheet) Is Nothing) Then
                Me.tableGaugeSheet.InitVars
            End If
        End If
        Me.tableTankTable = CType(MyBase.Tables("TankTable"),TankTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTankTable) Is Nothing) Then
                Me.tableTankTable.InitVars
            End If
        End If
        Me.relationrelLease_Daily = Me.Relations("relLease_Daily")
        Me.relationrelLease_Monthly = Me.Relations("relLease_Monthly")
        Me.relationrelLease_DataCollected = Me.Relations("relLease_DataCollected")
        Me.relationrelLease_GaugeSheet = Me.Relations("relLease_GaugeSheet")
        Me.relationrelLease_Lease2 = Me.Relations("relLease_Lease2")
        Me.relationLease_DailyTicket = Me.Relations("Lease_DailyTicket")
        Me.relationLease_DailyWellTest = Me.Relations("Lease_DailyWellTest")
        Me.relationLease_DailyPlunger = Me.Relations("Lease_DailyPlunger")
        Me.relationLease_DailyCompressor = Me.Relations("Lease_DailyCompressor")
        Me.relationLease_DailyStatus = Me.Relations("Lease_DailyStatus")
    End Sub
    
End Class
