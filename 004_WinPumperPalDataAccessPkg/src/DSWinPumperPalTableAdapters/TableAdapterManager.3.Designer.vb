Namespace DSWinPumperPalTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As DSWinPumperPal, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._leaseTableAdapter) Is Nothing) Then
                Dim leaseRows() As Global.System.Data.DataRow = dataSet.Lease.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (leaseRows) Is Nothing)  _
                            AndAlso (0 < leaseRows.Length)) Then
                    result = (result + Me._leaseTableAdapter.Update(leaseRows))
                    allAddedRows.AddRange(leaseRows)
                End If
            End If
            If (Not (Me._pumperTableAdapter) Is Nothing) Then
                Dim pumperRows() As Global.System.Data.DataRow = dataSet.Pumper.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (pumperRows) Is Nothing)  _
                            AndAlso (0 < pumperRows.Length)) Then
                    result = (result + Me._pumperTableAdapter.Update(pumperRows))
                    allAddedRows.AddRange(pumperRows)
                End If
            End If
            If (Not (Me._lease2TableAdapter) Is Nothing) Then
                Dim lease2Rows() As Global.System.Data.DataRow = dataSet.Lease2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (lease2Rows) Is Nothing)  _
                            AndAlso (0 < lease2Rows.Length)) Then
                    result = (result + Me._lease2TableAdapter.Update(lease2Rows))
                    allAddedRows.AddRange(lease2Rows)
                End If
            End If
            If (Not (Me._dailyWaterHaulsTableAdapter) Is Nothing) Then
                Dim dailyWaterHaulsRows() As Global.System.Data.DataRow = dataSet.DailyWaterHauls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyWaterHaulsRows) Is Nothing)  _
                            AndAlso (0 < dailyWaterHaulsRows.Length)) Then
                    result = (result + Me._dailyWaterHaulsTableAdapter.Update(dailyWaterHaulsRows))
                    allAddedRows.AddRange(dailyWaterHaulsRows)
                End If
            End If
            If (Not (Me._mechReasonLookupTableAdapter) Is Nothing) Then
                Dim mechReasonLookupRows() As Global.System.Data.DataRow = dataSet.MechReasonLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (mechReasonLookupRows) Is Nothing)  _
                            AndAlso (0 < mechReasonLookupRows.Length)) Then
                    result = (result + Me._mechReasonLookupTableAdapter.Update(mechReasonLookupRows))
                    allAddedRows.AddRange(mechReasonLookupRows)
                End If
            End If
            If (Not (Me._dailyPlungerPreviousOneDayTableAdapter) Is Nothing) Then
                Dim dailyPlungerPreviousOneDayRows() As Global.System.Data.DataRow = dataSet.DailyPlungerPreviousOneDay.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyPlungerPreviousOneDayRows) Is Nothing)  _
                            AndAlso (0 < dailyPlungerPreviousOneDayRows.Length)) Then
                    result = (result + Me._dailyPlungerPreviousOneDayTableAdapter.Update(dailyPlungerPreviousOneDayRows))
                    allAddedRows.AddRange(dailyPlungerPreviousOneDayRows)
                End If
            End If
            If (Not (Me._dailyPlungerPreviousTwoDayTableAdapter) Is Nothing) Then
                Dim dailyPlungerPreviousTwoDayRows() As Global.System.Data.DataRow = dataSet.DailyPlungerPreviousTwoDay.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyPlungerPreviousTwoDayRows) Is Nothing)  _
                            AndAlso (0 < dailyPlungerPreviousTwoDayRows.Length)) Then
                    result = (result + Me._dailyPlungerPreviousTwoDayTableAdapter.Update(dailyPlungerPreviousTwoDayRows))
                    allAddedRows.AddRange(dailyPlungerPreviousTwoDayRows)
                End If
            End If
            If (Not (Me._dailyLACTTableAdapter) Is Nothing) Then
                Dim dailyLACTRows() As Global.System.Data.DataRow = dataSet.DailyLACT.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyLACTRows) Is Nothing)  _
                            AndAlso (0 < dailyLACTRows.Length)) Then
                    result = (result + Me._dailyLACTTableAdapter.Update(dailyLACTRows))
                    allAddedRows.AddRange(dailyLACTRows)
                End If
            End If
            If (Not (Me._dailyWaterMeterTableAdapter) Is Nothing) Then
                Dim dailyWaterMeterRows() As Global.System.Data.DataRow = dataSet.DailyWaterMeter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyWaterMeterRows) Is Nothing)  _
                            AndAlso (0 < dailyWaterMeterRows.Length)) Then
                    result = (result + Me._dailyWaterMeterTableAdapter.Update(dailyWaterMeterRows))
                    allAddedRows.AddRange(dailyWaterMeterRows)
                End If
            End If
            If (Not (Me._dispositionCodeLookupTableAdapter) Is Nothing) Then
                Dim dispositionCodeLookupRows() As Global.System.Data.DataRow = dataSet.DispositionCodeLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dispositionCodeLookupRows) Is Nothing)  _
                            AndAlso (0 < dispositionCodeLookupRows.Length)) Then
                    result = (result + Me._dispositionCodeLookupTableAdapter.Update(dispositionCodeLookupRows))
                    allAddedRows.AddRange(dispositionCodeLookupRows)
                End If
            End If
            If (Not (Me._dailyTicketTableAdapter) Is Nothing) Then
                Dim dailyTicketRows() As Global.System.Data.DataRow = dataSet.DailyTicket.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyTicketRows) Is Nothing)  _
                            AndAlso (0 < dailyTicketRows.Length)) Then
                    result = (result + Me._dailyTicketTableAdapter.Update(dailyTicketRows))
                    allAddedRows.AddRange(dailyTicketRows)
                End If
            End If
            If (Not (Me._monthlyTableAdapter) Is Nothing) Then
                Dim monthlyRows() As Global.System.Data.DataRow = dataSet.Monthly.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (monthlyRows) Is Nothing)  _
                            AndAlso (0 < monthlyRows.Length)) Then
                    result = (result + Me._monthlyTableAdapter.Update(monthlyRows))
                    allAddedRows.AddRange(monthlyRows)
                End If
            End If
            If (Not (Me._settingsTableAdapter) Is Nothing) Then
                Dim settingsRows() As Global.System.Data.DataRow = dataSet.Settings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (settingsRows) Is Nothing)  _
                            AndAlso (0 < settingsRows.Length)) Then
                    result = (result + Me._settingsTableAdapter.Update(settingsRows))
                    allAddedRows.AddRange(settingsRows)
                End If
            End If
            If (Not (Me._equipmentPlungerTableAdapter) Is Nothing) Then
                Dim equipmentPlungerRows() As Global.System.Data.DataRow = dataSet.EquipmentPlunger.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (equipmentPlungerRows) Is Nothing)  _
                            AndAlso (0 < equipmentPlungerRows.Length)) Then
                    result = (result + Me._equipmentPlungerTableAdapter.Update(equipmentPlungerRows))
                    allAddedRows.AddRange(equipmentPlungerRows)
                End If
            End If
            If (Not (Me._dailyRunTicketTableAdapter) Is Nothing) Then
                Dim dailyRunTicketRows() As Global.System.Data.DataRow = dataSet.DailyRunTicket.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyRunTicketRows) Is Nothing)  _
                            AndAlso (0 < dailyRunTicketRows.Length)) Then
                    result = (result + Me._dailyRunTicketTableAdapter.Update(dailyRunTicketRows))
                    allAddedRows.AddRange(dailyRunTicketRows)
                End If
            End If
            If (Not (Me._equipmentPumpingUnitTableAdapter) Is Nothing) Then
                Dim equipmentPumpingUnitRows() As Global.System.Data.DataRow = dataSet.EquipmentPumpingUnit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (equipmentPumpingUnitRows) Is Nothing)  _
                            AndAlso (0 < equipmentPumpingUnitRows.Length)) Then
                    result = (result + Me._equipmentPumpingUnitTableAdapter.Update(equipmentPumpingUnitRows))
                    allAddedRows.AddRange(equipmentPumpingUnitRows)
                End If
            End If
            If (Not (Me._equipmentSubPumpTableAdapter) Is Nothing) Then
                Dim equipmentSubPumpRows() As Global.System.Data.DataRow = dataSet.EquipmentSubPump.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (equipmentSubPumpRows) Is Nothing)  _
                            AndAlso (0 < equipmentSubPumpRows.Length)) Then
                    result = (result + Me._equipmentSubPumpTableAdapter.Update(equipmentSubPumpRows))
                    allAddedRows.AddRange(equipmentSubPumpRows)
                End If
            End If
            If (Not (Me._equipmentWellTableAdapter) Is Nothing) Then
                Dim equipmentWellRows() As Global.System.Data.DataRow = dataSet.EquipmentWell.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (equipmentWellRows) Is Nothing)  _
                            AndAlso (0 < equipmentWellRows.Length)) Then
                    result = (result + Me._equipmentWellTableAdapter.Update(equipmentWellRows))
                    allAddedRows.AddRange(equipmentWellRows)
                End If
            End If
            If (Not (Me._condReasonLookupTableAdapter) Is Nothing) Then
                Dim condReasonLookupRows() As Global.System.Data.DataRow = dataSet.CondReasonLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (condReasonLookupRows) Is Nothing)  _
                            AndAlso (0 < condReasonLookupRows.Length)) Then
                    result = (result + Me._condReasonLookupTableAdapter.Update(condReasonLookupRows))
                    allAddedRows.AddRange(condReasonLookupRows)
                End If
            End If
            If (Not (Me._lookupTableAdapter) Is Nothing) Then
                Dim lookupRows() As Global.System.Data.DataRow = dataSet.Lookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (lookupRows) Is Nothing)  _
                            AndAlso (0 < lookupRows.Length)) Then
                    result = (result + Me._lookupTableAdapter.Update(lookupRows))
                    allAddedRows.AddRange(lookupRows)
                End If
            End If
            If (Not (Me._pumpingUnitReasonLookupTableAdapter) Is Nothing) Then
                Dim pumpingUnitReasonLookupRows() As Global.System.Data.DataRow = dataSet.PumpingUnitReasonLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (pumpingUnitReasonLookupRows) Is Nothing)  _
                            AndAlso (0 < pumpingUnitReasonLookupRows.Length)) Then
                    result = (result + Me._pumpingUnitReasonLookupTableAdapter.Update(pumpingUnitReasonLookupRows))
                    allAddedRows.AddRange(pumpingUnitReasonLookupRows)
                End If
            End If
            If (Not (Me._lookup2TableAdapter) Is Nothing) Then
                Dim lookup2Rows() As Global.System.Data.DataRow = dataSet.Lookup2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (lookup2Rows) Is Nothing)  _
                            AndAlso (0 < lookup2Rows.Length)) Then
                    result = (result + Me._lookup2TableAdapter.Update(lookup2Rows))
                    allAddedRows.AddRange(lookup2Rows)
                End If
            End If
            If (Not (Me._dailyOilMeterTableAdapter) Is Nothing) Then
                Dim dailyOilMeterRows() As Global.System.Data.DataRow = dataSet.DailyOilMeter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyOilMeterRows) Is Nothing)  _
                            AndAlso (0 < dailyOilMeterRows.Length)) Then
                    result = (result + Me._dailyOilMeterTableAdapter.Update(dailyOilMeterRows))
                    allAddedRows.AddRange(dailyOilMeterRows)
                End If
            End If
            If (Not (Me._equipmentCompressorTableAdapter) Is Nothing) Then
                Dim equipmentCompressorRows() As Global.System.Data.DataRow = dataSet.EquipmentCompressor.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (equipmentCompressorRows) Is Nothing)  _
                            AndAlso (0 < equipmentCompressorRows.Length)) Then
                    result = (result + Me._equipmentCompressorTableAdapter.Update(equipmentCompressorRows))
                    allAddedRows.AddRange(equipmentCompressorRows)
                End If
            End If
            If (Not (Me._dailyOtherMonthlyTableAdapter) Is Nothing) Then
                Dim dailyOtherMonthlyRows() As Global.System.Data.DataRow = dataSet.DailyOtherMonthly.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyOtherMonthlyRows) Is Nothing)  _
                            AndAlso (0 < dailyOtherMonthlyRows.Length)) Then
                    result = (result + Me._dailyOtherMonthlyTableAdapter.Update(dailyOtherMonthlyRows))
                    allAddedRows.AddRange(dailyOtherMonthlyRows)
                End If
            End If
            If (Not (Me._dailyOtherDailyTableAdapter) Is Nothing) Then
                Dim dailyOtherDailyRows() As Global.System.Data.DataRow = dataSet.DailyOtherDaily.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyOtherDailyRows) Is Nothing)  _
                            AndAlso (0 < dailyOtherDailyRows.Length)) Then
                    result = (result + Me._dailyOtherDailyTableAdapter.Update(dailyOtherDailyRows))
                    allAddedRows.AddRange(dailyOtherDailyRows)
                End If
            End If
            If (Not (Me._companyTableAdapter) Is Nothing) Then
                Dim companyRows() As Global.System.Data.DataRow = dataSet.Company.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (companyRows) Is Nothing)  _
                            AndAlso (0 < companyRows.Length)) Then
                    result = (result + Me._companyTableAdapter.Update(companyRows))
                    allAddedRows.AddRange(companyRows)
                End If
            End If
            If (Not (Me._contactTableAdapter) Is Nothing) Then
                Dim contactRows() As Global.System.Data.DataRow = dataSet.Contact.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (contactRows) Is Nothing)  _
                            AndAlso (0 < contactRows.Length)) Then
                    result = (result + Me._contactTableAdapter.Update(contactRows))
                    allAddedRows.AddRange(contactRows)
                End If
            End If
            If (Not (Me._equipmentGasMeterTableAdapter) Is Nothing) Then
                Dim equipmentGasMeterRows() As Global.System.Data.DataRow = dataSet.EquipmentGasMeter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (equipmentGasMeterRows) Is Nothing)  _
                            AndAlso (0 < equipmentGasMeterRows.Length)) Then
                    result = (result + Me._equipmentGasMeterTableAdapter.Update(equipmentGasMeterRows))
                    allAddedRows.AddRange(equipmentGasMeterRows)
                End If
            End If
            If (Not (Me._equipmentOtherTableAdapter) Is Nothing) Then
                Dim equipmentOtherRows() As Global.System.Data.DataRow = dataSet.EquipmentOther.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (equipmentOtherRows) Is Nothing)  _
                            AndAlso (0 < equipmentOtherRows.Length)) Then
                    result = (result + Me._equipmentOtherTableAdapter.Update(equipmentOtherRows))
                    allAddedRows.AddRange(equipmentOtherRows)
                End If
            End If
            If (Not (Me._producingMethodLookupTableAdapter) Is Nothing) Then
                Dim producingMethodLookupRows() As Global.System.Data.DataRow = dataSet.ProducingMethodLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (producingMethodLookupRows) Is Nothing)  _
                            AndAlso (0 < producingMethodLookupRows.Length)) Then
                    result = (result + Me._producingMethodLookupTableAdapter.Update(producingMethodLookupRows))
                    allAddedRows.AddRange(producingMethodLookupRows)
                End If
            End If
            If (Not (Me._leaseStatusLookupTableAdapter) Is Nothing) Then
                Dim leaseStatusLookupRows() As Global.System.Data.DataRow = dataSet.LeaseStatusLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (leaseStatusLookupRows) Is Nothing)  _
                            AndAlso (0 < leaseStatusLookupRows.Length)) Then
                    result = (result + Me._leaseStatusLookupTableAdapter.Update(leaseStatusLookupRows))
                    allAddedRows.AddRange(leaseStatusLookupRows)
                End If
            End If
            If (Not (Me._tapTypeLookupTableAdapter) Is Nothing) Then
                Dim tapTypeLookupRows() As Global.System.Data.DataRow = dataSet.TapTypeLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (tapTypeLookupRows) Is Nothing)  _
                            AndAlso (0 < tapTypeLookupRows.Length)) Then
                    result = (result + Me._tapTypeLookupTableAdapter.Update(tapTypeLookupRows))
                    allAddedRows.AddRange(tapTypeLookupRows)
                End If
            End If
            If (Not (Me._tankTypeLookupTableAdapter) Is Nothing) Then
                Dim tankTypeLookupRows() As Global.System.Data.DataRow = dataSet.TankTypeLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (tankTypeLookupRows) Is Nothing)  _
                            AndAlso (0 < tankTypeLookupRows.Length)) Then
                    result = (result + Me._tankTypeLookupTableAdapter.Update(tankTypeLookupRows))
                    allAddedRows.AddRange(tankTypeLookupRows)
                End If
            End If
            If (Not (Me._tankUseLookupTableAdapter) Is Nothing) Then
                Dim tankUseLookupRows() As Global.System.Data.DataRow = dataSet.TankUseLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (tankUseLookupRows) Is Nothing)  _
                            AndAlso (0 < tankUseLookupRows.Length)) Then
                    result = (result + Me._tankUseLookupTableAdapter.Update(tankUseLookupRows))
                    allAddedRows.AddRange(tankUseLookupRows)
                End If
            End If
            If (Not (Me._calcMethodLookupTableAdapter) Is Nothing) Then
                Dim calcMethodLookupRows() As Global.System.Data.DataRow = dataSet.CalcMethodLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (calcMethodLookupRows) Is Nothing)  _
                            AndAlso (0 < calcMethodLookupRows.Length)) Then
                    result = (result + Me._calcMethodLookupTableAdapter.Update(calcMethodLookupRows))
                    allAddedRows.AddRange(calcMethodLookupRows)
                End If
            End If
            If (Not (Me._gasMeterTypeLookupTableAdapter) Is Nothing) Then
                Dim gasMeterTypeLookupRows() As Global.System.Data.DataRow = dataSet.GasMeterTypeLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (gasMeterTypeLookupRows) Is Nothing)  _
                            AndAlso (0 < gasMeterTypeLookupRows.Length)) Then
                    result = (result + Me._gasMeterTypeLookupTableAdapter.Update(gasMeterTypeLookupRows))
                    allAddedRows.AddRange(gasMeterTypeLookupRows)
                End If
            End If
            If (Not (Me._equipmentTankTableAdapter) Is Nothing) Then
                Dim equipmentTankRows() As Global.System.Data.DataRow = dataSet.EquipmentTank.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (equipmentTankRows) Is Nothing)  _
                            AndAlso (0 < equipmentTankRows.Length)) Then
                    result = (result + Me._equipmentTankTableAdapter.Update(equipmentTankRows))
                    allAddedRows.AddRange(equipmentTankRows)
                End If
            End If
            If (Not (Me._dailyTableAdapter) Is Nothing) Then
                Dim dailyRows() As Global.System.Data.DataRow = dataSet.Daily.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyRows) Is Nothing)  _
                            AndAlso (0 < dailyRows.Length)) Then
                    result = (result + Me._dailyTableAdapter.Update(dailyRows))
                    allAddedRows.AddRange(dailyRows)
                End If
            End If
            If (Not (Me._ticketTypeLookupTableAdapter) Is Nothing) Then
                Dim ticketTypeLookupRows() As Global.System.Data.DataRow = dataSet.TicketTypeLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (ticketTypeLookupRows) Is Nothing)  _
                            AndAlso (0 < ticketTypeLookupRows.Length)) Then
                    result = (result + Me._ticketTypeLookupTableAdapter.Update(ticketTypeLookupRows))
                    allAddedRows.AddRange(ticketTypeLookupRows)
                End If
            End If
            If (Not (Me._statusLookupTableAdapter) Is Nothing) Then
                Dim statusLookupRows() As Global.System.Data.DataRow = dataSet.StatusLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (statusLookupRows) Is Nothing)  _
                            AndAlso (0 < statusLookupRows.Length)) Then
                    result = (result + Me._statusLookupTableAdapter.Update(statusLookupRows))
                    allAddedRows.AddRange(statusLookupRows)
                End If
            End If
            If (Not (Me._reasonLookupTableAdapter) Is Nothing) Then
                Dim reasonLookupRows() As Global.System.Data.DataRow = dataSet.ReasonLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (reasonLookupRows) Is Nothing)  _
                            AndAlso (0 < reasonLookupRows.Length)) Then
                    result = (result + Me._reasonLookupTableAdapter.Update(reasonLookupRows))
                    allAddedRows.AddRange(reasonLookupRows)
                End If
            End If
            If (Not (Me._equipmentDataCollectedTableAdapter) Is Nothing) Then
                Dim equipmentDataCollectedRows() As Global.System.Data.DataRow = dataSet.EquipmentDataCollected.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (equipmentDataCollectedRows) Is Nothing)  _
                            AndAlso (0 < equipmentDataCollectedRows.Length)) Then
                    result = (result + Me._equipmentDataCollectedTableAdapter.Update(equipmentDataCollectedRows))
                    allAddedRows.AddRange(equipmentDataCollectedRows)
                End If
            End If
            If (Not (Me._cylinderTypeLookupTableAdapter) Is Nothing) Then
                Dim cylinderTypeLookupRows() As Global.System.Data.DataRow = dataSet.CylinderTypeLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (cylinderTypeLookupRows) Is Nothing)  _
                            AndAlso (0 < cylinderTypeLookupRows.Length)) Then
                    result = (result + Me._cylinderTypeLookupTableAdapter.Update(cylinderTypeLookupRows))
                    allAddedRows.AddRange(cylinderTypeLookupRows)
                End If
            End If
            If (Not (Me._dailyCompressorTableAdapter) Is Nothing) Then
                Dim dailyCompressorRows() As Global.System.Data.DataRow = dataSet.DailyCompressor.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyCompressorRows) Is Nothing)  _
                            AndAlso (0 < dailyCompressorRows.Length)) Then
                    result = (result + Me._dailyCompressorTableAdapter.Update(dailyCompressorRows))
                    allAddedRows.AddRange(dailyCompressorRows)
                End If
            End If
            If (Not (Me._dailyPlungerTableAdapter) Is Nothing) Then
                Dim dailyPlungerRows() As Global.System.Data.DataRow = dataSet.DailyPlunger.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyPlungerRows) Is Nothing)  _
                            AndAlso (0 < dailyPlungerRows.Length)) Then
                    result = (result + Me._dailyPlungerTableAdapter.Update(dailyPlungerRows))
                    allAddedRows.AddRange(dailyPlungerRows)
                End If
            End If
            If (Not (Me._dailyDehydratorTableAdapter) Is Nothing) Then
                Dim dailyDehydratorRows() As Global.System.Data.DataRow = dataSet.DailyDehydrator.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyDehydratorRows) Is Nothing)  _
                            AndAlso (0 < dailyDehydratorRows.Length)) Then
                    result = (result + Me._dailyDehydratorTableAdapter.Update(dailyDehydratorRows))
                    allAddedRows.AddRange(dailyDehydratorRows)
                End If
            End If
            If (Not (Me._dailyWellTestTableAdapter) Is Nothing) Then
                Dim dailyWellTestRows() As Global.System.Data.DataRow = dataSet.DailyWellTest.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyWellTestRows) Is Nothing)  _
                            AndAlso (0 < dailyWellTestRows.Length)) Then
                    result = (result + Me._dailyWellTestTableAdapter.Update(dailyWellTestRows))
                    allAddedRows.AddRange(dailyWellTestRows)
                End If
            End If
            If (Not (Me._dailyStatusTableAdapter) Is Nothing) Then
                Dim dailyStatusRows() As Global.System.Data.DataRow = dataSet.DailyStatus.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (dailyStatusRows) Is Nothing)  _
                            AndAlso (0 < dailyStatusRows.Length)) Then
                    result = (result + Me._dailyStatusTableAdapter.Update(dailyStatusRows))
                    allAddedRows.AddRange(dailyStatusRows)
                End If
            End If
            If (Not (Me._groupTableAdapter) Is Nothing) Then
                Dim groupRows() As Global.System.Data.DataRow = dataSet.Group.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (groupRows) Is Nothing)  _
                            AndAlso (0 < groupRows.Length)) Then
                    result = (result + Me._groupTableAdapter.Update(groupRows))
                    allAddedRows.AddRange(groupRows)
                End If
            End If
            If (Not (Me._transporterLookupTableAdapter) Is Nothing) Then
                Dim transporterLookupRows() As Global.System.Data.DataRow = dataSet.TransporterLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (transporterLookupRows) Is Nothing)  _
                            AndAlso (0 < transporterLookupRows.Length)) Then
                    result = (result + Me._transporterLookupTableAdapter.Update(transporterLookupRows))
                    allAddedRows.AddRange(transporterLookupRows)
                End If
            End If
            Return result
        End Function
        
    End Class
    
End Namespace
