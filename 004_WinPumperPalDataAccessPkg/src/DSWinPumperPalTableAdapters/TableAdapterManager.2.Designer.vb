Option Strict Off
Option Explicit On

Namespace DSWinPumperPalTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        '''<summary>
        '''Get the number of TableAdapters set as local variables
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._leaseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._contactTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentGasMeterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentDataCollectedTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentOtherTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pumperTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._producingMethodLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._leaseStatusLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tapTypeLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tankTypeLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tankUseLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._calcMethodLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._gasMeterTypeLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentTankTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ticketTypeLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._statusLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._reasonLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cylinderTypeLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyCompressorTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyPlungerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyDehydratorTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyWellTestTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyStatusTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyOtherDailyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyOtherMonthlyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyRunTicketTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyWaterHaulsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mechReasonLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyPlungerPreviousOneDayTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyPlungerPreviousTwoDayTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyLACTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyWaterMeterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dispositionCodeLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyTicketTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._monthlyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._settingsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentCompressorTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentPlungerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentPumpingUnitTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentSubPumpTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentWellTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._condReasonLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pumpingUnitReasonLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lease2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lookup2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyOilMeterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._groupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._transporterLookupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
