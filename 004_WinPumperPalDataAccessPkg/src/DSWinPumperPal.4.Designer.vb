Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSWinPumperPal"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSWinPumperPal.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLease = New LeaseDataTable(false)
        MyBase.Tables.Add(Me.tableLease)
        Me.tableCompany = New CompanyDataTable()
        MyBase.Tables.Add(Me.tableCompany)
        Me.tableContact = New ContactDataTable()
        MyBase.Tables.Add(Me.tableContact)
        Me.tableEquipmentGasMeter = New EquipmentGasMeterDataTable()
        MyBase.Tables.Add(Me.tableEquipmentGasMeter)
        Me.tableEquipmentDataCollected = New EquipmentDataCollectedDataTable()
        MyBase.Tables.Add(Me.tableEquipmentDataCollected)
        Me.tableEquipmentOther = New EquipmentOtherDataTable()
        MyBase.Tables.Add(Me.tableEquipmentOther)
        Me.tablePumper = New PumperDataTable()
        MyBase.Tables.Add(Me.tablePumper)
        Me.tableProducingMethodLookup = New ProducingMethodLookupDataTable()
        MyBase.Tables.Add(Me.tableProducingMethodLookup)
        Me.tableLeaseLookup = New LeaseLookupDataTable()
        MyBase.Tables.Add(Me.tableLeaseLookup)
        Me.tableLeaseStatusLookup = New LeaseStatusLookupDataTable()
        MyBase.Tables.Add(Me.tableLeaseStatusLookup)
        Me.tableTapTypeLookup = New TapTypeLookupDataTable()
        MyBase.Tables.Add(Me.tableTapTypeLookup)
        Me.tableTankTypeLookup = New TankTypeLookupDataTable()
        MyBase.Tables.Add(Me.tableTankTypeLookup)
        Me.tableTankUseLookup = New TankUseLookupDataTable()
        MyBase.Tables.Add(Me.tableTankUseLookup)
        Me.tableCalcMethodLookup = New CalcMethodLookupDataTable()
        MyBase.Tables.Add(Me.tableCalcMethodLookup)
        Me.tableGasMeterTypeLookup = New GasMeterTypeLookupDataTable()
        MyBase.Tables.Add(Me.tableGasMeterTypeLookup)
        Me.tableEquipmentTank = New EquipmentTankDataTable()
        MyBase.Tables.Add(Me.tableEquipmentTank)
        Me.tableEquipmentGasMeterLookup = New EquipmentGasMeterLookupDataTable()
        MyBase.Tables.Add(Me.tableEquipmentGasMeterLookup)
        Me.tableDaily = New DailyDataTable()
        MyBase.Tables.Add(Me.tableDaily)
        Me.tableTicketTypeLookup = New TicketTypeLookupDataTable()
        MyBase.Tables.Add(Me.tableTicketTypeLookup)
        Me.tableStatusLookup = New StatusLookupDataTable()
        MyBase.Tables.Add(Me.tableStatusLookup)
        Me.tableReasonLookup = New ReasonLookupDataTable()
        MyBase.Tables.Add(Me.tableReasonLookup)
        Me.tableCylinderTypeLookup = New CylinderTypeLookupDataTable()
        MyBase.Tables.Add(Me.tableCylinderTypeLookup)
        Me.tableDailyCompressor = New DailyCompressorDataTable()
        MyBase.Tables.Add(Me.tableDailyCompressor)
        Me.tableDailyPlunger = New DailyPlungerDataTable()
        MyBase.Tables.Add(Me.tableDailyPlunger)
        Me.tableDailyDehydrator = New DailyDehydratorDataTable()
        MyBase.Tables.Add(Me.tableDailyDehydrator)
        Me.tableDailyWellTest = New DailyWellTestDataTable()
        MyBase.Tables.Add(Me.tableDailyWellTest)
        Me.tableDailyStatus = New DailyStatusDataTable()
        MyBase.Tables.Add(Me.tableDailyStatus)
        Me.tableDailyOtherDaily = New DailyOtherDailyDataTable()
        MyBase.Tables.Add(Me.tableDailyOtherDaily)
        Me.tableDailyOtherMonthly = New DailyOtherMonthlyDataTable()
        MyBase.Tables.Add(Me.tableDailyOtherMonthly)
        Me.tableTankNumberLookup = New TankNumberLookupDataTable()
        MyBase.Tables.Add(Me.tableTankNumberLookup)
        Me.tableDailyRunTicket = New DailyRunTicketDataTable()
        MyBase.Tables.Add(Me.tableDailyRunTicket)
        Me.tableDailyWaterHauls = New DailyWaterHaulsDataTable()
        MyBase.Tables.Add(Me.tableDailyWaterHauls)
        Me.tableMechReasonLookup = New MechReasonLookupDataTable()
        MyBase.Tables.Add(Me.tableMechReasonLookup)
        Me.tableDailyPlungerPreviousOneDay = New DailyPlungerPreviousOneDayDataTable()
        MyBase.Tables.Add(Me.tableDailyPlungerPreviousOneDay)
        Me.tableDailyPlungerPreviousTwoDay = New DailyPlungerPreviousTwoDayDataTable()
        MyBase.Tables.Add(Me.tableDailyPlungerPreviousTwoDay)
        Me.tableDailyLACT = New DailyLACTDataTable()
        MyBase.Tables.Add(Me.tableDailyLACT)
        Me.tableDailyWaterMeter = New DailyWaterMeterDataTable()
        MyBase.Tables.Add(Me.tableDailyWaterMeter)
        Me.tableWaterTicketTypeLookup = New WaterTicketTypeLookupDataTable()
        MyBase.Tables.Add(Me.tableWaterTicketTypeLookup)
        Me.tableDispositionCodeLookup = New DispositionCodeLookupDataTable()
        MyBase.Tables.Add(Me.tableDispositionCodeLookup)
        Me.tableDailyTicket = New DailyTicketDataTable()
        MyBase.Tables.Add(Me.tableDailyTicket)
        Me.tableMonthly = New MonthlyDataTable()
        MyBase.Tables.Add(Me.tableMonthly)
        Me.tableSettings = New SettingsDataTable()
        MyBase.Tables.Add(Me.tableSettings)
        Me.tableEquipmentCompressor = New EquipmentCompressorDataTable()
        MyBase.Tables.Add(Me.tableEquipmentCompressor)
        Me.tableEquipmentPlunger = New EquipmentPlungerDataTable()
        MyBase.Tables.Add(Me.tableEquipmentPlunger)
        Me.tableEquipmentPumpingUnit = New EquipmentPumpingUnitDataTable()
        MyBase.Tables.Add(Me.tableEquipmentPumpingUnit)
        Me.tableEquipmentSubPump = New EquipmentSubPumpDataTable()
        MyBase.Tables.Add(Me.tableEquipmentSubPump)
        Me.tableEquipmentWell = New EquipmentWellDataTable()
        MyBase.Tables.Add(Me.tableEquipmentWell)
        Me.tableCondReasonLookup = New CondReasonLookupDataTable()
        MyBase.Tables.Add(Me.tableCondReasonLookup)
        Me.tableLookup = New LookupDataTable()
        MyBase.Tables.Add(Me.tableLookup)
        Me.tablePumpingUnitReasonLookup = New PumpingUnitReasonLookupDataTable()
        MyBase.Tables.Add(Me.tablePumpingUnitReasonLookup)
        Me.tableLease2 = New Lease2DataTable()
        MyBase.Tables.Add(Me.tableLease2)
        Me.tableLookup2 = New Lookup2DataTable()
        MyBase.Tables.Add(Me.tableLookup2)
        Me.tableReason2Lookup = New Reason2LookupDataTable()
        MyBase.Tables.Add(Me.tableReason2Lookup)
        Me.tableReason2LookupStatus = New Reason2LookupStatusDataTable()
        MyBase.Tables.Add(Me.tableReason2LookupStatus)
        Me.tableDailyOilMeter = New DailyOilMeterDataTable()
        MyBase.Tables.Add(Me.tableDailyOilMeter)
        Me.tableGroup = New GroupDataTable()
        MyBase.Tables.Add(Me.tableGroup)
        Me.tableTransporterLookup = New TransporterLookupDataTable()
        MyBase.Tables.Add(Me.tableTransporterLookup)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("Rel_Lease_EquipmentGasMeter", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentGasMeter.PropertyNumberColumn})
        Me.tableEquipmentGasMeter.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Rel_Lease_EquipmentDataCollTypeRel1", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentDataCollected.PropertyNumberColumn})
        Me.tableEquipmentDataCollected.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Rel_Lease_EquipmentOther", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentOther.PropertyNumberColumn})
        Me.tableEquipmentOther.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Rel_Lease_EquipmentTank", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentTank.PropertyNumberColumn})
        Me.tableEquipmentTank.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Rel_Lease_DailySummary", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDaily.PropertyNumberColumn})
        Me.tableDaily.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Rel_Lease_DailyCompressor", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyCompressor.PropertyNumberColumn})
        Me.tableDailyCompressor.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Lease_DailyPlunger", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyPlunger.PropertyNumberColumn})
        Me.tableDailyPlunger.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Lease_DailyDehydrator", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyDehydrator.PropertyNumberColumn})
        Me.tableDailyDehydrator.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Lease_DailyWellTest", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyWellTest.PropertyNumberColumn})
        Me.tableDailyWellTest.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Lease_DailyStatus", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyStatus.PropertyNumberColumn})
        Me.tableDailyStatus.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Lease_DailyOtherDaily", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyOtherDaily.PropertyNumberColumn})
        Me.tableDailyOtherDaily.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Lease_DailyOtherMonthly", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyOtherMonthly.PropertyNumberColumn})
        Me.tableDailyOtherMonthly.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Lease_DailyRunTicket", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyRunTicket.PropertyNumberColumn})
        Me.tableDailyRunTicket.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Lease_DailyWaterHauls", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyWaterHauls.PropertyNumberColumn})
        Me.tableDailyWaterHauls.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Rel_Lease_DailyTicket", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyLACT.PropertyNumberColumn})
        Me.tableDailyLACT.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Rel_Lease_DailyTicket1", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyWaterMeter.PropertyNumberColumn})
        Me.tableDailyWaterMeter.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Rel_Lease_DailyTicket2", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyTicket.PropertyNumberColumn})
        Me.tableDailyTicket.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Lease_Monthly", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableMonthly.PropertyNumberColumn})
        Me.tableMonthly.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Lease_EquipmentCompressor", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentCompressor.PropertyNumberColumn})
        Me.tableEquipmentCompressor.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Lease_EquipmentPlunger", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentPlunger.PropertyNumberColumn})
        Me.tableEquipmentPlunger.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("rel_Lease_EquipmentPumpingUnit", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentPumpingUnit.PropertyNumberColumn})
        Me.tableEquipmentPumpingUnit.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Lease_EquipmentSubPump", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentSubPump.PropertyNumberColumn})
        Me.tableEquipmentSubPump.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Lease_EquipmentWell", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentWell.PropertyNumberColumn})
        Me.tableEquipmentWell.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Rel_Lease_DailyTicket8", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyOilMeter.PropertyNumberColumn})
        Me.tableDailyOilMeter.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationRel_Lease_EquipmentGasMeter = New Global.System.Data.DataRelation("Rel_Lease_EquipmentGasMeter", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentGasMeter.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_EquipmentGasMeter)
        Me.relationRel_Lease_EquipmentOther = New Global.System.Data.DataRelation("Rel_Lease_EquipmentOther", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentOther.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_EquipmentOther)
        Me.relationRel_Lease_EquipmentTank = New Global.System.Data.DataRelation("Rel_Lease_EquipmentTank", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentTank.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_EquipmentTank)
        Me.relationRel_Lease_DailySummary = New Global.System.Data.DataRelation("Rel_Lease_DailySummary", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDaily.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailySummary)
        Me.relationRel_Lease_EquipmentDataCollTypeRel1 = New Global.System.Data.DataRelation("Rel_Lease_EquipmentDataCollTypeRel1", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentDataCollected.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_EquipmentDataCollTypeRel1)
        Me.relationRel_Lease_DailyCompressor = New Global.System.Data.DataRelation("Rel_Lease_DailyCompressor", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyCompressor.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyCompressor)
        Me.relationFK_Lease_DailyPlunger = New Global.System.Data.DataRelation("FK_Lease_DailyPlunger", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyPlunger.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Lease_DailyPlunger)
        Me.relationFK_Lease_DailyDehydrator = New Global.System.Data.DataRelation("FK_Lease_DailyDehydrator", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyDehydrator.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Lease_DailyDehydrator)
        Me.relationFK_Lease_DailyWellTest = New Global.System.Data.DataRelation("FK_Lease_DailyWellTest", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyWellTest.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Lease_DailyWellTest)
        Me.relationFK_Lease_DailyStatus = New Global.System.Data.DataRelation("FK_Lease_DailyStatus", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyStatus.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Lease_DailyStatus)
        Me.relationFK_Lease_DailyOtherDaily = New Global.System.Data.DataRelation("FK_Lease_DailyOtherDaily", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyOtherDaily.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Lease_DailyOtherDaily)
        Me.relationFK_Lease_DailyOtherMonthly = New Global.System.Data.DataRelation("FK_Lease_DailyOtherMonthly", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyOtherMonthly.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Lease_DailyOtherMonthly)
        Me.relationFK_Lease_DailyRunTicket = New Global.System.Data.DataRelation("FK_Lease_DailyRunTicket", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyRunTicket.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Lease_DailyRunTicket)
        Me.relationFK_Lease_DailyWaterHauls = New Global.System.Data.DataRelation("FK_Lease_DailyWaterHauls", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyWaterHauls.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Lease_DailyWaterHauls)
        Me.relationRel_Lease_DailyTicket = New Global.System.Data.DataRelation("Rel_Lease_DailyTicket", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyLACT.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyTicket)
        Me.relationRel_Lease_DailyTicket1 = New Global.System.Data.DataRelation("Rel_Lease_DailyTicket1", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyWaterMeter.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyTicket1)
        Me.relationRel_Lease_DailyTicket2 = New Global.System.Data.DataRelation("Rel_Lease_DailyTicket2", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyTicket.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyTicket2)
        Me.relationLease_Monthly = New Global.System.Data.DataRelation("Lease_Monthly", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableMonthly.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationLease_Monthly)
        Me.relationFK_Lease_EquipmentCompressor = New Global.System.Data.DataRelation("FK_Lease_EquipmentCompressor", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentCompressor.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Lease_EquipmentCompressor)
        Me.relationFK_Lease_EquipmentPlunger = New Global.System.Data.DataRelation("FK_Lease_EquipmentPlunger", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentPlunger.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Lease_EquipmentPlunger)
        Me.relationrel_Lease_EquipmentPumpingUnit = New Global.System.Data.DataRelation("rel_Lease_EquipmentPumpingUnit", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentPumpingUnit.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationrel_Lease_EquipmentPumpingUnit)
        Me.relationFK_Lease_EquipmentSubPump = New Global.System.Data.DataRelation("FK_Lease_EquipmentSubPump", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentSubPump.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Lease_EquipmentSubPump)
        Me.relationFK_Lease_EquipmentWell = New Global.System.Data.DataRelation("FK_Lease_EquipmentWell", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentWell.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Lease_EquipmentWell)
        Me.relationRel_Lease_DailyTicket8 = New Global.System.Data.DataRelation("Rel_Lease_DailyTicket8", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyOilMeter.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyTicket8)
        Me.relationRel_Pumper_Contact = New Global.System.Data.DataRelation("Rel_Pumper_Contact", New Global.System.Data.DataColumn() {Me.tablePumper.PumperNoColumn}, New Global.System.Data.DataColumn() {Me.tableContact.PumperNoColumn}, false)
        Me.Relations.Add(Me.relationRel_Pumper_Contact)
        Me.relationRel_Lease_DailyPlungerPrevTwoDay = New Global.System.Data.DataRelation("Rel_Lease_DailyPlungerPrevTwoDay", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyPlungerPreviousTwoDay.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyPlungerPrevTwoDay)
        Me.relationRel_Lease_DailyPlungerPrevOneDay = New Global.System.Data.DataRelation("Rel_Lease_DailyPlungerPrevOneDay", New Global.System.Data.DataColumn() {Me.tableLease.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyPlungerPreviousOneDay.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyPlungerPrevOneDay)
        Me.relationRel_Lease_DailyTicket3 = New Global.System.Data.DataRelation("Rel_Lease_DailyTicket3", New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyRunTicket.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyTicket3)
        Me.relationRel_Lease_Monthly = New Global.System.Data.DataRelation("Rel_Lease_Monthly", New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableMonthly.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_Monthly)
        Me.relationRel_Lease_DailySummary1 = New Global.System.Data.DataRelation("Rel_Lease_DailySummary1", New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDaily.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailySummary1)
        Me.relationRel_Lease_DailyTicket4 = New Global.System.Data.DataRelation("Rel_Lease_DailyTicket4", New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyTicket.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyTicket4)
        Me.relationRel_Lease_DailyWellTest = New Global.System.Data.DataRelation("Rel_Lease_DailyWellTest", New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyWellTest.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyWellTest)
        Me.relationRel_Lease_DailyTicket5 = New Global.System.Data.DataRelation("Rel_Lease_DailyTicket5", New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyWaterHauls.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyTicket5)
        Me.relationRel_Lease_DailyTicket6 = New Global.System.Data.DataRelation("Rel_Lease_DailyTicket6", New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyLACT.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyTicket6)
        Me.relationRel_Lease_DailyTicket7 = New Global.System.Data.DataRelation("Rel_Lease_DailyTicket7", New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyWaterMeter.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyTicket7)
        Me.relationRel_Lease_EquipmentDataCollTypeRel = New Global.System.Data.DataRelation("Rel_Lease_EquipmentDataCollTypeRel", New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentDataCollected.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_EquipmentDataCollTypeRel)
        Me.relationRel_Lease_DailyTicket9 = New Global.System.Data.DataRelation("Rel_Lease_DailyTicket9", New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyOilMeter.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyTicket9)
        Me.relationRel_Lease_DailyStatus = New Global.System.Data.DataRelation("Rel_Lease_DailyStatus", New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableDailyStatus.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_DailyStatus)
        Me.relationrelLease_Lease2 = New Global.System.Data.DataRelation("relLease_Lease2", New Global.System.Data.DataColumn() {Me.tableLease.CentralLeaseColumn}, New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationrelLease_Lease2)
        Me.relationRel_Lease_EquipmentGasMeter1 = New Global.System.Data.DataRelation("Rel_Lease_EquipmentGasMeter1", New Global.System.Data.DataColumn() {Me.tableLease2.PropertyNumberColumn}, New Global.System.Data.DataColumn() {Me.tableEquipmentGasMeter.PropertyNumberColumn}, false)
        Me.Relations.Add(Me.relationRel_Lease_EquipmentGasMeter1)
    End Sub
    
End Class
