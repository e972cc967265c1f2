Option Strict Off
Option Explicit On

Namespace DSWinPumperPalTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As DSWinPumperPal, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Me._transporterLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TransporterLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._transporterLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._groupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Group.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._groupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyStatusTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyStatus.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyStatusTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyWellTestTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyWellTest.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyWellTestTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyDehydratorTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyDehydrator.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyDehydratorTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyPlungerTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyPlunger.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyPlungerTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyCompressorTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyCompressor.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyCompressorTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._cylinderTypeLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.CylinderTypeLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cylinderTypeLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._equipmentDataCollectedTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.EquipmentDataCollected.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._equipmentDataCollectedTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._reasonLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.ReasonLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._reasonLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._statusLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.StatusLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._statusLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._ticketTypeLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TicketTypeLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ticketTypeLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Daily.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._equipmentTankTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.EquipmentTank.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._equipmentTankTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._gasMeterTypeLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.GasMeterTypeLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._gasMeterTypeLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._calcMethodLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.CalcMethodLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._calcMethodLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._tankUseLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TankUseLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tankUseLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._tankTypeLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TankTypeLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tankTypeLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._tapTypeLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TapTypeLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tapTypeLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._leaseStatusLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.LeaseStatusLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._leaseStatusLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._producingMethodLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.ProducingMethodLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._producingMethodLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._equipmentOtherTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.EquipmentOther.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._equipmentOtherTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._equipmentGasMeterTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.EquipmentGasMeter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._equipmentGasMeterTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._contactTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Contact.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._contactTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._companyTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Company.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._companyTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyOtherDailyTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyOtherDaily.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyOtherDailyTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyOtherMonthlyTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyOtherMonthly.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyOtherMonthlyTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._equipmentCompressorTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.EquipmentCompressor.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._equipmentCompressorTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyOilMeterTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyOilMeter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyOilMeterTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._lookup2TableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Lookup2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lookup2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._pumpingUnitReasonLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PumpingUnitReasonLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pumpingUnitReasonLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._lookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Lookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._condReasonLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.CondReasonLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._condReasonLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._equipmentWellTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.EquipmentWell.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._equipmentWellTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._equipmentSubPumpTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.EquipmentSubPump.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._equipmentSubPumpTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._equipmentPumpingUnitTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.EquipmentPumpingUnit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._equipmentPumpingUnitTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyRunTicketTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyRunTicket.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyRunTicketTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._equipmentPlungerTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.EquipmentPlunger.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._equipmentPlungerTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._settingsTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Settings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._settingsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._monthlyTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Monthly.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._monthlyTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyTicketTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyTicket.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyTicketTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dispositionCodeLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DispositionCodeLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dispositionCodeLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyWaterMeterTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyWaterMeter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyWaterMeterTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyLACTTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyLACT.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyLACTTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyPlungerPreviousTwoDayTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyPlungerPreviousTwoDay.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyPlungerPreviousTwoDayTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyPlungerPreviousOneDayTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyPlungerPreviousOneDay.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyPlungerPreviousOneDayTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._mechReasonLookupTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MechReasonLookup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._mechReasonLookupTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._dailyWaterHaulsTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DailyWaterHauls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyWaterHaulsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._lease2TableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Lease2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lease2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._pumperTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Pumper.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pumperTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Me._leaseTableAdapter Is Nothing) = false Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Lease.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If (((deletedRows Is Nothing)  _
                            = false) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._leaseTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
    End Class
End Namespace
