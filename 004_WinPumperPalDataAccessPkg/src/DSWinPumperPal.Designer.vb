Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSWinPumperPal"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    Private tableLease As LeaseDataTable
    
    Private tableCompany As CompanyDataTable
    
    Private tableContact As ContactDataTable
    
    Private tableEquipmentGasMeter As EquipmentGasMeterDataTable
    
    Private tableEquipmentDataCollected As EquipmentDataCollectedDataTable
    
    Private tableEquipmentOther As EquipmentOtherDataTable
    
    Private tablePumper As PumperDataTable
    
    Private tableProducingMethodLookup As ProducingMethodLookupDataTable
    
    Private tableLeaseLookup As LeaseLookupDataTable
    
    Private tableLeaseStatusLookup As LeaseStatusLookupDataTable
    
    Private tableTapTypeLookup As TapTypeLookupDataTable
    
    Private tableTankTypeLookup As TankTypeLookupDataTable
    
    Private tableTankUseLookup As TankUseLookupDataTable
    
    Private tableCalcMethodLookup As CalcMethodLookupDataTable
    
    Private tableGasMeterTypeLookup As GasMeterTypeLookupDataTable
    
    Private tableEquipmentTank As EquipmentTankDataTable
    
    Private tableEquipmentGasMeterLookup As EquipmentGasMeterLookupDataTable
    
    Private tableDaily As DailyDataTable
    
    Private tableTicketTypeLookup As TicketTypeLookupDataTable
    
    Private tableStatusLookup As StatusLookupDataTable
    
    Private tableReasonLookup As ReasonLookupDataTable
    
    Private tableCylinderTypeLookup As CylinderTypeLookupDataTable
    
    Private tableDailyCompressor As DailyCompressorDataTable
    
    Private tableDailyPlunger As DailyPlungerDataTable
    
    Private tableDailyDehydrator As DailyDehydratorDataTable
    
    Private tableDailyWellTest As DailyWellTestDataTable
    
    Private tableDailyStatus As DailyStatusDataTable
    
    Private tableDailyOtherDaily As DailyOtherDailyDataTable
    
    Private tableDailyOtherMonthly As DailyOtherMonthlyDataTable
    
    Private tableTankNumberLookup As TankNumberLookupDataTable
    
    Private tableDailyRunTicket As DailyRunTicketDataTable
    
    Private tableDailyWaterHauls As DailyWaterHaulsDataTable
    
    Private tableMechReasonLookup As MechReasonLookupDataTable
    
    Private tableDailyPlungerPreviousOneDay As DailyPlungerPreviousOneDayDataTable
    
    Private tableDailyPlungerPreviousTwoDay As DailyPlungerPreviousTwoDayDataTable
    
    Private tableDailyLACT As DailyLACTDataTable
    
    Private tableDailyWaterMeter As DailyWaterMeterDataTable
    
    Private tableWaterTicketTypeLookup As WaterTicketTypeLookupDataTable
    
    Private tableDispositionCodeLookup As DispositionCodeLookupDataTable
    
    Private tableDailyTicket As DailyTicketDataTable
    
    Private tableMonthly As MonthlyDataTable
    
    Private tableSettings As SettingsDataTable
    
    Private tableEquipmentCompressor As EquipmentCompressorDataTable
    
    Private tableEquipmentPlunger As EquipmentPlungerDataTable
    
    Private tableEquipmentPumpingUnit As EquipmentPumpingUnitDataTable
    
    Private tableEquipmentSubPump As EquipmentSubPumpDataTable
    
    Private tableEquipmentWell As EquipmentWellDataTable
    
    Private tableCondReasonLookup As CondReasonLookupDataTable
    
    Private tableLookup As LookupDataTable
    
    Private tablePumpingUnitReasonLookup As PumpingUnitReasonLookupDataTable
    
    Private tableLease2 As Lease2DataTable
    
    Private tableLookup2 As Lookup2DataTable
    
    Private tableReason2Lookup As Reason2LookupDataTable
    
    Private tableReason2LookupStatus As Reason2LookupStatusDataTable
    
    Private tableDailyOilMeter As DailyOilMeterDataTable
    
    Private tableGroup As GroupDataTable
    
    Private tableTransporterLookup As TransporterLookupDataTable
    
    Private relationRel_Lease_EquipmentGasMeter As Global.System.Data.DataRelation
    
    Private relationRel_Lease_EquipmentOther As Global.System.Data.DataRelation
    
    Private relationRel_Lease_EquipmentTank As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailySummary As Global.System.Data.DataRelation
    
    Private relationRel_Lease_EquipmentDataCollTypeRel1 As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyCompressor As Global.System.Data.DataRelation
    
    Private relationFK_Lease_DailyPlunger As Global.System.Data.DataRelation
    
    Private relationFK_Lease_DailyDehydrator As Global.System.Data.DataRelation
    
    Private relationFK_Lease_DailyWellTest As Global.System.Data.DataRelation
    
    Private relationFK_Lease_DailyStatus As Global.System.Data.DataRelation
    
    Private relationFK_Lease_DailyOtherDaily As Global.System.Data.DataRelation
    
    Private relationFK_Lease_DailyOtherMonthly As Global.System.Data.DataRelation
    
    Private relationFK_Lease_DailyRunTicket As Global.System.Data.DataRelation
    
    Private relationFK_Lease_DailyWaterHauls As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyTicket As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyTicket1 As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyTicket2 As Global.System.Data.DataRelation
    
    Private relationLease_Monthly As Global.System.Data.DataRelation
    
    Private relationFK_Lease_EquipmentCompressor As Global.System.Data.DataRelation
    
    Private relationFK_Lease_EquipmentPlunger As Global.System.Data.DataRelation
    
    Private relationrel_Lease_EquipmentPumpingUnit As Global.System.Data.DataRelation
    
    Private relationFK_Lease_EquipmentSubPump As Global.System.Data.DataRelation
    
    Private relationFK_Lease_EquipmentWell As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyTicket8 As Global.System.Data.DataRelation
    
    Private relationRel_Pumper_Contact As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyPlungerPrevTwoDay As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyPlungerPrevOneDay As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyTicket3 As Global.System.Data.DataRelation
    
    Private relationRel_Lease_Monthly As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailySummary1 As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyTicket4 As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyWellTest As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyTicket5 As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyTicket6 As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyTicket7 As Global.System.Data.DataRelation
    
    Private relationRel_Lease_EquipmentDataCollTypeRel As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyTicket9 As Global.System.Data.DataRelation
    
    Private relationRel_Lease_DailyStatus As Global.System.Data.DataRelation
    
    Private relationrelLease_Lease2 As Global.System.Data.DataRelation
    
    Private relationRel_Lease_EquipmentGasMeter1 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
            End If
            If (Not (ds.Tables("Contact")) Is Nothing) Then
                MyBase.Tables.Add(New ContactDataTable(ds.Tables("Contact")))
            End If
            If (Not (ds.Tables("EquipmentGasMeter")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentGasMeterDataTable(ds.Tables("EquipmentGasMeter")))
            End If
            If (Not (ds.Tables("EquipmentDataCollected")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentDataCollectedDataTable(ds.Tables("EquipmentDataCollected")))
            End If
            If (Not (ds.Tables("EquipmentOther")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentOtherDataTable(ds.Tables("EquipmentOther")))
            End If
            If (Not (ds.Tables("Pumper")) Is Nothing) Then
                MyBase.Tables.Add(New PumperDataTable(ds.Tables("Pumper")))
            End If
            If (Not (ds.Tables("ProducingMethodLookup")) Is Nothing) Then
                MyBase.Tables.Add(New ProducingMethodLookupDataTable(ds.Tables("ProducingMethodLookup")))
            End If
            If (Not (ds.Tables("LeaseLookup")) Is Nothing) Then
                MyBase.Tables.Add(New LeaseLookupDataTable(ds.Tables("LeaseLookup")))
            End If
            If (Not (ds.Tables("LeaseStatusLookup")) Is Nothing) Then
                MyBase.Tables.Add(New LeaseStatusLookupDataTable(ds.Tables("LeaseStatusLookup")))
            End If
            If (Not (ds.Tables("TapTypeLookup")) Is Nothing) Then
                MyBase.Tables.Add(New TapTypeLookupDataTable(ds.Tables("TapTypeLookup")))
            End If
            If (Not (ds.Tables("TankTypeLookup")) Is Nothing) Then
                MyBase.Tables.Add(New TankTypeLookupDataTable(ds.Tables("TankTypeLookup")))
            End If
            If (Not (ds.Tables("TankUseLookup")) Is Nothing) Then
                MyBase.Tables.Add(New TankUseLookupDataTable(ds.Tables("TankUseLookup")))
            End If
            If (Not (ds.Tables("CalcMethodLookup")) Is Nothing) Then
                MyBase.Tables.Add(New CalcMethodLookupDataTable(ds.Tables("CalcMethodLookup")))
            End If
            If (Not (ds.Tables("GasMeterTypeLookup")) Is Nothing) Then
                MyBase.Tables.Add(New GasMeterTypeLookupDataTable(ds.Tables("GasMeterTypeLookup")))
            End If
            If (Not (ds.Tables("EquipmentTank")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentTankDataTable(ds.Tables("EquipmentTank")))
            End If
            If (Not (ds.Tables("EquipmentGasMeterLookup")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentGasMeterLookupDataTable(ds.Tables("EquipmentGasMeterLookup")))
            End If
            If (Not (ds.Tables("Daily")) Is Nothing) Then
                MyBase.Tables.Add(New DailyDataTable(ds.Tables("Daily")))
            End If
            If (Not (ds.Tables("TicketTypeLookup")) Is Nothing) Then
                MyBase.Tables.Add(New TicketTypeLookupDataTable(ds.Tables("TicketTypeLookup")))
            End If
            If (Not (ds.Tables("StatusLookup")) Is Nothing) Then
                MyBase.Tables.Add(New StatusLookupDataTable(ds.Tables("StatusLookup")))
            End If
            If (Not (ds.Tables("ReasonLookup")) Is Nothing) Then
                MyBase.Tables.Add(New ReasonLookupDataTable(ds.Tables("ReasonLookup")))
            End If
            If (Not (ds.Tables("CylinderTypeLookup")) Is Nothing) Then
                MyBase.Tables.Add(New CylinderTypeLookupDataTable(ds.Tables("CylinderTypeLookup")))
            End If
            If (Not (ds.Tables("DailyCompressor")) Is Nothing) Then
                MyBase.Tables.Add(New DailyCompressorDataTable(ds.Tables("DailyCompressor")))
            End If
            If (Not (ds.Tables("DailyPlunger")) Is Nothing) Then
                MyBase.Tables.Add(New DailyPlungerDataTable(ds.Tables("DailyPlunger")))
            End If
            If (Not (ds.Tables("DailyDehydrator")) Is Nothing) Then
                MyBase.Tables.Add(New DailyDehydratorDataTable(ds.Tables("DailyDehydrator")))
            End If
            If (Not (ds.Tables("DailyWellTest")) Is Nothing) Then
                MyBase.Tables.Add(New DailyWellTestDataTable(ds.Tables("DailyWellTest")))
            End If
            If (Not (ds.Tables("DailyStatus")) Is Nothing) Then
                MyBase.Tables.Add(New DailyStatusDataTable(ds.Tables("DailyStatus")))
            End If
            If (Not (ds.Tables("DailyOtherDaily")) Is Nothing) Then
                MyBase.Tables.Add(New DailyOtherDailyDataTable(ds.Tables("DailyOtherDaily")))
            End If
            If (Not (ds.Tables("DailyOtherMonthly")) Is Nothing) Then
                MyBase.Tables.Add(New DailyOtherMonthlyDataTable(ds.Tables("DailyOtherMonthly")))
            End If
            If (Not (ds.Tables("TankNumberLookup")) Is Nothing) Then
                MyBase.Tables.Add(New TankNumberLookupDataTable(ds.Tables("TankNumberLookup")))
            End If
            If (Not (ds.Tables("DailyRunTicket")) Is Nothing) Then
                MyBase.Tables.Add(New DailyRunTicketDataTable(ds.Tables("DailyRunTicket")))
            End If
            If (Not (ds.Tables("DailyWaterHauls")) Is Nothing) Then
                MyBase.Tables.Add(New DailyWaterHaulsDataTable(ds.Tables("DailyWaterHauls")))
            End If
            If (Not (ds.Tables("MechReasonLookup")) Is Nothing) Then
                MyBase.Tables.Add(New MechReasonLookupDataTable(ds.Tables("MechReasonLookup")))
            End If
            If (Not (ds.Tables("DailyPlungerPreviousOneDay")) Is Nothing) Then
                MyBase.Tables.Add(New DailyPlungerPreviousOneDayDataTable(ds.Tables("DailyPlungerPreviousOneDay")))
            End If
            If (Not (ds.Tables("DailyPlungerPreviousTwoDay")) Is Nothing) Then
                MyBase.Tables.Add(New DailyPlungerPreviousTwoDayDataTable(ds.Tables("DailyPlungerPreviousTwoDay")))
            End If
            If (Not (ds.Tables("DailyLACT")) Is Nothing) Then
                MyBase.Tables.Add(New DailyLACTDataTable(ds.Tables("DailyLACT")))
            End If
            If (Not (ds.Tables("DailyWaterMeter")) Is Nothing) Then
                MyBase.Tables.Add(New DailyWaterMeterDataTable(ds.Tables("DailyWaterMeter")))
            End If
            If (Not (ds.Tables("WaterTicketTypeLookup")) Is Nothing) Then
                MyBase.Tables.Add(New WaterTicketTypeLookupDataTable(ds.Tables("WaterTicketTypeLookup")))
            End If
            If (Not (ds.Tables("DispositionCodeLookup")) Is Nothing) Then
                MyBase.Tables.Add(New DispositionCodeLookupDataTable(ds.Tables("DispositionCodeLookup")))
            End If
            If (Not (ds.Tables("DailyTicket")) Is Nothing) Then
                MyBase.Tables.Add(New DailyTicketDataTable(ds.Tables("DailyTicket")))
            End If
            If (Not (ds.Tables("Monthly")) Is Nothing) Then
                MyBase.Tables.Add(New MonthlyDataTable(ds.Tables("Monthly")))
            End If
            If (Not (ds.Tables("Settings")) Is Nothing) Then
                MyBase.Tables.Add(New SettingsDataTable(ds.Tables("Settings")))
            End If
            If (Not (ds.Tables("EquipmentCompressor")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentCompressorDataTable(ds.Tables("EquipmentCompressor")))
            End If
            If (Not (ds.Tables("EquipmentPlunger")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentPlungerDataTable(ds.Tables("EquipmentPlunger")))
            End If
            If (Not (ds.Tables("EquipmentPumpingUnit")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentPumpingUnitDataTable(ds.Tables("EquipmentPumpingUnit")))
            End If
            If (Not (ds.Tables("EquipmentSubPump")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentSubPumpDataTable(ds.Tables("EquipmentSubPump")))
            End If
            If (Not (ds.Tables("EquipmentWell")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentWellDataTable(ds.Tables("EquipmentWell")))
            End If
            If (Not (ds.Tables("CondReasonLookup")) Is Nothing) Then
                MyBase.Tables.Add(New CondReasonLookupDataTable(ds.Tables("CondReasonLookup")))
            End If
            If (Not (ds.Tables("Lookup")) Is Nothing) Then
                MyBase.Tables.Add(New LookupDataTable(ds.Tables("Lookup")))
            End If
            If (Not (ds.Tables("PumpingUnitReasonLookup")) Is Nothing) Then
                MyBase.Tables.Add(New PumpingUnitReasonLookupDataTable(ds.Tables("PumpingUnitReasonLookup")))
            End If
            If (Not (ds.Tables("Lease2")) Is Nothing) Then
                MyBase.Tables.Add(New Lease2DataTable(ds.Tables("Lease2")))
            End If
            If (Not (ds.Tables("Lookup2")) Is Nothing) Then
                MyBase.Tables.Add(New Lookup2DataTable(ds.Tables("Lookup2")))
            End If
            If (Not (ds.Tables("Reason2Lookup")) Is Nothing) Then
                MyBase.Tables.Add(New Reason2LookupDataTable(ds.Tables("Reason2Lookup")))
            End If
            If (Not (ds.Tables("Reason2LookupStatus")) Is Nothing) Then
                MyBase.Tables.Add(New Reason2LookupStatusDataTable(ds.Tables("Reason2LookupStatus")))
            End If
            If (Not (ds.Tables("DailyOilMeter")) Is Nothing) Then
                MyBase.Tables.Add(New DailyOilMeterDataTable(ds.Tables("DailyOilMeter")))
            End If
            If (Not (ds.Tables("Group")) Is Nothing) Then
                MyBase.Tables.Add(New GroupDataTable(ds.Tables("Group")))
            End If
            If (Not (ds.Tables("TransporterLookup")) Is Nothing) Then
                MyBase.Tables.Add(New TransporterLookupDataTable(ds.Tables("TransporterLookup")))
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
    Public ReadOnly Property Company() As CompanyDataTable
        Get
            Return Me.tableCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contact() As ContactDataTable
        Get
            Return Me.tableContact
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
    Public ReadOnly Property EquipmentDataCollected() As EquipmentDataCollectedDataTable
        Get
            Return Me.tableEquipmentDataCollected
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EquipmentOther() As EquipmentOtherDataTable
        Get
            Return Me.tableEquipmentOther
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
    Public ReadOnly Property ProducingMethodLookup() As ProducingMethodLookupDataTable
        Get
            Return Me.tableProducingMethodLookup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LeaseLookup() As LeaseLookupDataTable
        Get
            Return Me.tableLeaseLookup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LeaseStatusLookup() As LeaseStatusLookupDataTable
        Get
            Return Me.tableLeaseStatusLookup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TapTypeLookup() As TapTypeLookupDataTable
        Get
            Return Me.tableTapTypeLookup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TankTypeLookup() As TankTypeLookupDataTable
        Get
            Return Me.tableTankTypeLookup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TankUseLookup() As TankUseLookupDataTable
        Get
            Return Me.tableTankUseLookup
        End Get
    End Property
    
End Class
