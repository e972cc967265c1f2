Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLease = CType(MyBase.Tables("Lease"),LeaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLease) Is Nothing) Then
                Me.tableLease.InitVars
            End If
        End If
        Me.tableCompany = CType(MyBase.Tables("Company"),CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompany) Is Nothing) Then
                Me.tableCompany.InitVars
            End If
        End If
        Me.tableContact = CType(MyBase.Tables("Contact"),ContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContact) Is Nothing) Then
                Me.tableContact.InitVars
            End If
        End If
        Me.tableEquipmentGasMeter = CType(MyBase.Tables("EquipmentGasMeter"),EquipmentGasMeterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentGasMeter) Is Nothing) Then
                Me.tableEquipmentGasMeter.InitVars
            End If
        End If
        Me.tableEquipmentDataCollected = CType(MyBase.Tables("EquipmentDataCollected"),EquipmentDataCollectedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentDataCollected) Is Nothing) Then
                Me.tableEquipmentDataCollected.InitVars
            End If
        End If
        Me.tableEquipmentOther = CType(MyBase.Tables("EquipmentOther"),EquipmentOtherDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentOther) Is Nothing) Then
                Me.tableEquipmentOther.InitVars
            End If
        End If
        Me.tablePumper = CType(MyBase.Tables("Pumper"),PumperDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePumper) Is Nothing) Then
                Me.tablePumper.InitVars
            End If
        End If
        Me.tableProducingMethodLookup = CType(MyBase.Tables("ProducingMethodLookup"),ProducingMethodLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProducingMethodLookup) Is Nothing) Then
                Me.tableProducingMethodLookup.InitVars
            End If
        End If
        Me.tableLeaseLookup = CType(MyBase.Tables("LeaseLookup"),LeaseLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLeaseLookup) Is Nothing) Then
                Me.tableLeaseLookup.InitVars
            End If
        End If
        Me.tableLeaseStatusLookup = CType(MyBase.Tables("LeaseStatusLookup"),LeaseStatusLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLeaseStatusLookup) Is Nothing) Then
                Me.tableLeaseStatusLookup.InitVars
            End If
        End If
        Me.tableTapTypeLookup = CType(MyBase.Tables("TapTypeLookup"),TapTypeLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTapTypeLookup) Is Nothing) Then
                Me.tableTapTypeLookup.InitVars
            End If
        End If
        Me.tableTankTypeLookup = CType(MyBase.Tables("TankTypeLookup"),TankTypeLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTankTypeLookup) Is Nothing) Then
                Me.tableTankTypeLookup.InitVars
            End If
        End If
        Me.tableTankUseLookup = CType(MyBase.Tables("TankUseLookup"),TankUseLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTankUseLookup) Is Nothing) Then
                Me.tableTankUseLookup.InitVars
            End If
        End If
        Me.tableCalcMethodLookup = CType(MyBase.Tables("CalcMethodLookup"),CalcMethodLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCalcMethodLookup) Is Nothing) Then
                Me.tableCalcMethodLookup.InitVars
            End If
        End If
        Me.tableGasMeterTypeLookup = CType(MyBase.Tables("GasMeterTypeLookup"),GasMeterTypeLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGasMeterTypeLookup) Is Nothing) Then
                Me.tableGasMeterTypeLookup.InitVars
            End If
        End If
        Me.tableEquipmentTank = CType(MyBase.Tables("EquipmentTank"),EquipmentTankDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentTank) Is Nothing) Then
                Me.tableEquipmentTank.InitVars
            End If
        End If
        Me.tableEquipmentGasMeterLookup = CType(MyBase.Tables("EquipmentGasMeterLookup"),EquipmentGasMeterLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentGasMeterLookup) Is Nothing) Then
                Me.tableEquipmentGasMeterLookup.InitVars
            End If
        End If
        Me.tableDaily = CType(MyBase.Tables("Daily"),DailyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDaily) Is Nothing) Then
                Me.tableDaily.InitVars
            End If
        End If
        Me.tableTicketTypeLookup = CType(MyBase.Tables("TicketTypeLookup"),TicketTypeLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTicketTypeLookup) Is Nothing) Then
                Me.tableTicketTypeLookup.InitVars
            End If
        End If
        Me.tableStatusLookup = CType(MyBase.Tables("StatusLookup"),StatusLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatusLookup) Is Nothing) Then
                Me.tableStatusLookup.InitVars
            End If
        End If
        Me.tableReasonLookup = CType(MyBase.Tables("ReasonLookup"),ReasonLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReasonLookup) Is Nothing) Then
                Me.tableReasonLookup.InitVars
            End If
        End If
        Me.tableCylinderTypeLookup = CType(MyBase.Tables("CylinderTypeLookup"),CylinderTypeLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCylinderTypeLookup) Is Nothing) Then
                Me.tableCylinderTypeLookup.InitVars
            End If
        End If
        Me.tableDailyCompressor = CType(MyBase.Tables("DailyCompressor"),DailyCompressorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyCompressor) Is Nothing) Then
                Me.tableDailyCompressor.InitVars
            End If
        End If
        Me.tableDailyPlunger = CType(MyBase.Tables("DailyPlunger"),DailyPlungerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyPlunger) Is Nothing) Then
                Me.tableDailyPlunger.InitVars
            End If
        End If
        Me.tableDailyDehydrator = CType(MyBase.Tables("DailyDehydrator"),DailyDehydratorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyDehydrator) Is Nothing) Then
                Me.tableDailyDehydrator.InitVars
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
        Me.tableDailyOtherDaily = CType(MyBase.Tables("DailyOtherDaily"),DailyOtherDailyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyOtherDaily) Is Nothing) Then
                Me.tableDailyOtherDaily.InitVars
            End If
        End If
        Me.tableDailyOtherMonthly = CType(MyBase.Tables("DailyOtherMonthly"),DailyOtherMonthlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyOtherMonthly) Is Nothing) Then
                Me.tableDailyOtherMonthly.InitVars
            End If
        End If
        Me.tableTankNumberLookup = CType(MyBase.Tables("TankNumberLookup"),TankNumberLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTankNumberLookup) Is Nothing) Then
                Me.tableTankNumberLookup.InitVars
            End If
        End If
        Me.tableDailyRunTicket = CType(MyBase.Tables("DailyRunTicket"),DailyRunTicketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyRunTicket) Is Nothing) Then
                Me.tableDailyRunTicket.InitVars
            End If
        End If
        Me.tableDailyWaterHauls = CType(MyBase.Tables("DailyWaterHauls"),DailyWaterHaulsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyWaterHauls) Is Nothing) Then
                Me.tableDailyWaterHauls.InitVars
            End If
        End If
        Me.tableMechReasonLookup = CType(MyBase.Tables("MechReasonLookup"),MechReasonLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMechReasonLookup) Is Nothing) Then
                Me.tableMechReasonLookup.InitVars
            End If
        End If
        Me.tableDailyPlungerPreviousOneDay = CType(MyBase.Tables("DailyPlungerPreviousOneDay"),DailyPlungerPreviousOneDayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyPlungerPreviousOneDay) Is Nothing) Then
                Me.tableDailyPlungerPreviousOneDay.InitVars
            End If
        End If
        Me.tableDailyPlungerPreviousTwoDay = CType(MyBase.Tables("DailyPlungerPreviousTwoDay"),DailyPlungerPreviousTwoDayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyPlungerPreviousTwoDay) Is Nothing) Then
                Me.tableDailyPlungerPreviousTwoDay.InitVars
            End If
        End If
        Me.tableDailyLACT = CType(MyBase.Tables("DailyLACT"),DailyLACTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyLACT) Is Nothing) Then
                Me.tableDailyLACT.InitVars
            End If
        End If
        Me.tableDailyWaterMeter = CType(MyBase.Tables("DailyWaterMeter"),DailyWaterMeterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyWaterMeter) Is Nothing) Then
                Me.tableDailyWaterMeter.InitVars
            End If
        End If
        Me.tableWaterTicketTypeLookup = CType(MyBase.Tables("WaterTicketTypeLookup"),WaterTicketTypeLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWaterTicketTypeLookup) Is Nothing) Then
                Me.tableWaterTicketTypeLookup.InitVars
            End If
        End If
        Me.tableDispositionCodeLookup = CType(MyBase.Tables("DispositionCodeLookup"),DispositionCodeLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDispositionCodeLookup) Is Nothing) Then
                Me.tableDispositionCodeLookup.InitVars
            End If
        End If
        Me.tableDailyTicket = CType(MyBase.Tables("DailyTicket"),DailyTicketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyTicket) Is Nothing) Then
                Me.tableDailyTicket.InitVars
            End If
        End If
        Me.tableMonthly = CType(MyBase.Tables("Monthly"),MonthlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonthly) Is Nothing) Then
                Me.tableMonthly.InitVars
            End If
        End If
        Me.tableSettings = CType(MyBase.Tables("Settings"),SettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettings) Is Nothing) Then
                Me.tableSettings.InitVars
            End If
        End If
        Me.tableEquipmentCompressor = CType(MyBase.Tables("EquipmentCompressor"),EquipmentCompressorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentCompressor) Is Nothing) Then
                Me.tableEquipmentCompressor.InitVars
            End If
        End If
        Me.tableEquipmentPlunger = CType(MyBase.Tables("EquipmentPlunger"),EquipmentPlungerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentPlunger) Is Nothing) Then
                Me.tableEquipmentPlunger.InitVars
            End If
        End If
        Me.tableEquipmentPumpingUnit = CType(MyBase.Tables("EquipmentPumpingUnit"),EquipmentPumpingUnitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentPumpingUnit) Is Nothing) Then
                Me.tableEquipmentPumpingUnit.InitVars
            End If
        End If
        Me.tableEquipmentSubPump = CType(MyBase.Tables("EquipmentSubPump"),EquipmentSubPumpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentSubPump) Is Nothing) Then
                Me.tableEquipmentSubPump.InitVars
            End If
        End If
        Me.tableEquipmentWell = CType(MyBase.Tables("EquipmentWell"),EquipmentWellDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentWell) Is Nothing) Then
                Me.tableEquipmentWell.InitVars
            End If
        End If
        Me.tableCondReasonLookup = CType(MyBase.Tables("CondReasonLookup"),CondReasonLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCondReasonLookup) Is Nothing) Then
                Me.tableCondReasonLookup.InitVars
            End If
        End If
        Me.tableLookup = CType(MyBase.Tables("Lookup"),LookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookup) Is Nothing) Then
                Me.tableLookup.InitVars
            End If
        End If
        Me.tablePumpingUnitReasonLookup = CType(MyBase.Tables("PumpingUnitReasonLookup"),PumpingUnitReasonLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePumpingUnitReasonLookup) Is Nothing) Then
                Me.tablePumpingUnitReasonLookup.InitVars
            End If
        End If
        Me.tableLease2 = CType(MyBase.Tables("Lease2"),Lease2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableLease2) Is Nothing) Then
                Me.tableLease2.InitVars
            End If
        End If
        Me.tableLookup2 = CType(MyBase.Tables("Lookup2"),Lookup2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookup2) Is Nothing) Then
                Me.tableLookup2.InitVars
            End If
        End If
        Me.tableReason2Lookup = CType(MyBase.Tables("Reason2Lookup"),Reason2LookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReason2Lookup) Is Nothing) Then
                Me.tableReason2Lookup.InitVars
            End If
        End If
        Me.tableReason2LookupStatus = CType(MyBase.Tables("Reason2LookupStatus"),Reason2LookupStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReason2LookupStatus) Is Nothing) Then
                Me.tableReason2LookupStatus.InitVars
            End If
        End If
        Me.tableDailyOilMeter = CType(MyBase.Tables("DailyOilMeter"),DailyOilMeterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailyOilMeter) Is Nothing) Then
                Me.tableDailyOilMeter.InitVars
            End If
        End If
        Me.tableGroup = CType(MyBase.Tables("Group"),GroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGroup) Is Nothing) Then
                Me.tableGroup.InitVars
            End If
        End If
        Me.tableTransporterLookup = CType(MyBase.Tables("TransporterLookup"),TransporterLookupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransporterLookup) Is Nothing) Then
                Me.tableTransporterLookup.InitVars
            End If
        End If
        Me.relationRel_Lease_EquipmentGasMeter = Me.Relations("Rel_Lease_EquipmentGasMeter")
        Me.relationRel_Lease_EquipmentOther = Me.Relations("Rel_Lease_EquipmentOther")
        Me.relationRel_Lease_EquipmentTank = Me.Relations("Rel_Lease_EquipmentTank")
        Me.relationRel_Lease_DailySummary = Me.Relations("Rel_Lease_DailySummary")
        Me.relationRel_Lease_EquipmentDataCollTypeRel1 = Me.Relations("Rel_Lease_EquipmentDataCollTypeRel1")
        Me.relationRel_Lease_DailyCompressor = Me.Relations("Rel_Lease_DailyCompressor")
        Me.relationFK_Lease_DailyPlunger = Me.Relations("FK_Lease_DailyPlunger")
        Me.relationFK_Lease_DailyDehydrator = Me.Relations("FK_Lease_DailyDehydrator")
        Me.relationFK_Lease_DailyWellTest = Me.Relations("FK_Lease_DailyWellTest")
        Me.relationFK_Lease_DailyStatus = Me.Relations("FK_Lease_DailyStatus")
        Me.relationFK_Lease_DailyOtherDaily = Me.Relations("FK_Lease_DailyOtherDaily")
        Me.relationFK_Lease_DailyOtherMonthly = Me.Relations("FK_Lease_DailyOtherMonthly")
        Me.relationFK_Lease_DailyRunTicket = Me.Relations("FK_Lease_DailyRunTicket")
        Me.relationFK_Lease_DailyWaterHauls = Me.Relations("FK_Lease_DailyWaterHauls")
        Me.relationRel_Lease_DailyTicket = Me.Relations("Rel_Lease_DailyTicket")
        Me.relationRel_Lease_DailyTicket1 = Me.Relations("Rel_Lease_DailyTicket1")
        Me.relationRel_Lease_DailyTicket2 = Me.Relations("Rel_Lease_DailyTicket2")
        Me.relationLease_Monthly = Me.Relations("Lease_Monthly")
        Me.relationFK_Lease_EquipmentCompressor = Me.Relations("FK_Lease_EquipmentCompressor")
        Me.relationFK_Lease_EquipmentPlunger = Me.Relations("FK_Lease_EquipmentPlunger")
        Me.relationrel_Lease_EquipmentPumpingUnit = Me.Relations("rel_Lease_EquipmentPumpingUnit")
        Me.relationFK_Lease_EquipmentSubPump = Me.Relations("FK_Lease_EquipmentSubPump")
        Me.relationFK_Lease_EquipmentWell = Me.Relations("FK_Lease_EquipmentWell")
        Me.relationRel_Lease_DailyTicket8 = Me.Relations("Rel_Lease_DailyTicket8")
        Me.relationRel_Pumper_Contact = Me.Relations("Rel_Pumper_Contact")
        Me.relationRel_Lease_DailyPlungerPrevTwoDay = Me.Relations("Rel_Lease_DailyPlungerPrevTwoDay")
        Me.relationRel_Lease_DailyPlungerPrevOneDay = Me.Relations("Rel_Lease_DailyPlungerPrevOneDay")
        Me.relationRel_Lease_DailyTicket3 = Me.Relations("Rel_Lease_DailyTicket3")
        Me.relationRel_Lease_Monthly = Me.Relations("Rel_Lease_Monthly")
        Me.relationRel_Lease_DailySummary1 = Me.Relations("Rel_Lease_DailySummary1")
        Me.relationRel_Lease_DailyTicket4 = Me.Relations("Rel_Lease_DailyTicket4")
        Me.relationRel_Lease_DailyWellTest = Me.Relations("Rel_Lease_DailyWellTest")
        Me.relationRel_Lease_DailyTicket5 = Me.Relations("Rel_Lease_DailyTicket5")
        Me.relationRel_Lease_DailyTicket6 = Me.Relations("Rel_Lease_DailyTicket6")
        Me.relationRel_Lease_DailyTicket7 = Me.Relations("Rel_Lease_DailyTicket7")
        Me.relationRel_Lease_EquipmentDataCollTypeRel = Me.Relations("Rel_Lease_EquipmentDataCollTypeRel")
        Me.relationRel_Lease_DailyTicket9 = Me.Relations("Rel_Lease_DailyTicket9")
        Me.relationRel_Lease_DailyStatus = Me.Relations("Rel_Lease_DailyStatus")
        Me.relationrelLease_Lease2 = Me.Relations("relLease_Lease2")
        Me.relationRel_Lease_EquipmentGasMeter1 = Me.Relations("Rel_Lease_EquipmentGasMeter1")
    End Sub
    
End Class
