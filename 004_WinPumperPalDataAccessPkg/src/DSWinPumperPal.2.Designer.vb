Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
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
    
End Class
