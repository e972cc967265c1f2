Option Strict Off
Option Explicit On

Namespace DSWinPumperPalTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _leaseTableAdapter As LeaseTableAdapter
        
        Private _companyTableAdapter As CompanyTableAdapter
        
        Private _contactTableAdapter As ContactTableAdapter
        
        Private _equipmentGasMeterTableAdapter As EquipmentGasMeterTableAdapter
        
        Private _equipmentDataCollectedTableAdapter As EquipmentDataCollectedTableAdapter
        
        Private _equipmentOtherTableAdapter As EquipmentOtherTableAdapter
        
        Private _pumperTableAdapter As PumperTableAdapter
        
        Private _producingMethodLookupTableAdapter As ProducingMethodLookupTableAdapter
        
        Private _leaseStatusLookupTableAdapter As LeaseStatusLookupTableAdapter
        
        Private _tapTypeLookupTableAdapter As TapTypeLookupTableAdapter
        
        Private _tankTypeLookupTableAdapter As TankTypeLookupTableAdapter
        
        Private _tankUseLookupTableAdapter As TankUseLookupTableAdapter
        
        Private _calcMethodLookupTableAdapter As CalcMethodLookupTableAdapter
        
        Private _gasMeterTypeLookupTableAdapter As GasMeterTypeLookupTableAdapter
        
        Private _equipmentTankTableAdapter As EquipmentTankTableAdapter
        
        Private _dailyTableAdapter As DailyTableAdapter
        
        Private _ticketTypeLookupTableAdapter As TicketTypeLookupTableAdapter
        
        Private _statusLookupTableAdapter As StatusLookupTableAdapter
        
        Private _reasonLookupTableAdapter As ReasonLookupTableAdapter
        
        Private _cylinderTypeLookupTableAdapter As CylinderTypeLookupTableAdapter
        
        Private _dailyCompressorTableAdapter As DailyCompressorTableAdapter
        
        Private _dailyPlungerTableAdapter As DailyPlungerTableAdapter
        
        Private _dailyDehydratorTableAdapter As DailyDehydratorTableAdapter
        
        Private _dailyWellTestTableAdapter As DailyWellTestTableAdapter
        
        Private _dailyStatusTableAdapter As DailyStatusTableAdapter
        
        Private _dailyOtherDailyTableAdapter As DailyOtherDailyTableAdapter
        
        Private _dailyOtherMonthlyTableAdapter As DailyOtherMonthlyTableAdapter
        
        Private _dailyRunTicketTableAdapter As DailyRunTicketTableAdapter
        
        Private _dailyWaterHaulsTableAdapter As DailyWaterHaulsTableAdapter
        
        Private _mechReasonLookupTableAdapter As MechReasonLookupTableAdapter
        
        Private _dailyPlungerPreviousOneDayTableAdapter As DailyPlungerPreviousOneDayTableAdapter
        
        Private _dailyPlungerPreviousTwoDayTableAdapter As DailyPlungerPreviousTwoDayTableAdapter
        
        Private _dailyLACTTableAdapter As DailyLACTTableAdapter
        
        Private _dailyWaterMeterTableAdapter As DailyWaterMeterTableAdapter
        
        Private _dispositionCodeLookupTableAdapter As DispositionCodeLookupTableAdapter
        
        Private _dailyTicketTableAdapter As DailyTicketTableAdapter
        
        Private _monthlyTableAdapter As MonthlyTableAdapter
        
        Private _settingsTableAdapter As SettingsTableAdapter
        
        Private _equipmentCompressorTableAdapter As EquipmentCompressorTableAdapter
        
        Private _equipmentPlungerTableAdapter As EquipmentPlungerTableAdapter
        
        Private _equipmentPumpingUnitTableAdapter As EquipmentPumpingUnitTableAdapter
        
        Private _equipmentSubPumpTableAdapter As EquipmentSubPumpTableAdapter
        
        Private _equipmentWellTableAdapter As EquipmentWellTableAdapter
        
        Private _condReasonLookupTableAdapter As CondReasonLookupTableAdapter
        
        Private _lookupTableAdapter As LookupTableAdapter
        
        Private _pumpingUnitReasonLookupTableAdapter As PumpingUnitReasonLookupTableAdapter
        
        Private _lease2TableAdapter As Lease2TableAdapter
        
        Private _lookup2TableAdapter As Lookup2TableAdapter
        
        Private _dailyOilMeterTableAdapter As DailyOilMeterTableAdapter
        
        Private _groupTableAdapter As GroupTableAdapter
        
        Private _transporterLookupTableAdapter As TransporterLookupTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DailyTicketTableAdapter() As DailyTicketTableAdapter
            Get
                Return Me._dailyTicketTableAdapter
            End Get
            Set
                Me._dailyTicketTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MonthlyTableAdapter() As MonthlyTableAdapter
            Get
                Return Me._monthlyTableAdapter
            End Get
            Set
                Me._monthlyTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SettingsTableAdapter() As SettingsTableAdapter
            Get
                Return Me._settingsTableAdapter
            End Get
            Set
                Me._settingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipmentCompressorTableAdapter() As EquipmentCompressorTableAdapter
            Get
                Return Me._equipmentCompressorTableAdapter
            End Get
            Set
                Me._equipmentCompressorTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipmentPlungerTableAdapter() As EquipmentPlungerTableAdapter
            Get
                Return Me._equipmentPlungerTableAdapter
            End Get
            Set
                Me._equipmentPlungerTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipmentPumpingUnitTableAdapter() As EquipmentPumpingUnitTableAdapter
            Get
                Return Me._equipmentPumpingUnitTableAdapter
            End Get
            Set
                Me._equipmentPumpingUnitTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipmentSubPumpTableAdapter() As EquipmentSubPumpTableAdapter
            Get
                Return Me._equipmentSubPumpTableAdapter
            End Get
            Set
                Me._equipmentSubPumpTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipmentWellTableAdapter() As EquipmentWellTableAdapter
            Get
                Return Me._equipmentWellTableAdapter
            End Get
            Set
                Me._equipmentWellTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CondReasonLookupTableAdapter() As CondReasonLookupTableAdapter
            Get
                Return Me._condReasonLookupTableAdapter
            End Get
            Set
                Me._condReasonLookupTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LookupTableAdapter() As LookupTableAdapter
            Get
                Return Me._lookupTableAdapter
            End Get
            Set
                Me._lookupTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitReasonLookupTableAdapter() As PumpingUnitReasonLookupTableAdapter
            Get
                Return Me._pumpingUnitReasonLookupTableAdapter
            End Get
            Set
                Me._pumpingUnitReasonLookupTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lease2TableAdapter() As Lease2TableAdapter
            Get
                Return Me._lease2TableAdapter
            End Get
            Set
                Me._lease2TableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lookup2TableAdapter() As Lookup2TableAdapter
            Get
                Return Me._lookup2TableAdapter
            End Get
            Set
                Me._lookup2TableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DailyOilMeterTableAdapter() As DailyOilMeterTableAdapter
            Get
                Return Me._dailyOilMeterTableAdapter
            End Get
            Set
                Me._dailyOilMeterTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GroupTableAdapter() As GroupTableAdapter
            Get
                Return Me._groupTableAdapter
            End Get
            Set
                Me._groupTableAdapter = value
            End Set
        End Property
        
        <Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, "& _
            "Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f1"& _
            "1d50a3a", "System.Drawing.Design.UITypeEditor"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransporterLookupTableAdapter() As TransporterLookupTableAdapter
            Get
                Return Me._transporterLookupTableAdapter
            End Get
            Set
                Me._transporterLookupTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._leaseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._leaseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._leaseTableAdapter.Connection
                End If
                If ((Not (Me._companyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._companyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._companyTableAdapter.Connection
                End If
                If ((Not (Me._contactTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._contactTableAdapter.Connection) Is Nothing)) Then
                    Return Me._contactTableAdapter.Connection
                End If
                If ((Not (Me._equipmentGasMeterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentGasMeterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentGasMeterTableAdapter.Connection
                End If
                If ((Not (Me._equipmentDataCollectedTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentDataCollectedTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentDataCollectedTableAdapter.Connection
                End If
                If ((Not (Me._equipmentOtherTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentOtherTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentOtherTableAdapter.Connection
                End If
                If ((Not (Me._pumperTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pumperTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pumperTableAdapter.Connection
                End If
                If ((Not (Me._producingMethodLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._producingMethodLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._producingMethodLookupTableAdapter.Connection
                End If
                If ((Not (Me._leaseStatusLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._leaseStatusLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._leaseStatusLookupTableAdapter.Connection
                End If
                If ((Not (Me._tapTypeLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tapTypeLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tapTypeLookupTableAdapter.Connection
                End If
                If ((Not (Me._tankTypeLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tankTypeLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tankTypeLookupTableAdapter.Connection
                End If
                If ((Not (Me._tankUseLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tankUseLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tankUseLookupTableAdapter.Connection
                End If
                If ((Not (Me._calcMethodLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._calcMethodLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._calcMethodLookupTableAdapter.Connection
                End If
                If ((Not (Me._gasMeterTypeLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._gasMeterTypeLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gasMeterTypeLookupTableAdapter.Connection
                End If
                If ((Not (Me._equipmentTankTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentTankTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentTankTableAdapter.Connection
                End If
                If ((Not (Me._dailyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyTableAdapter.Connection
                End If
                If ((Not (Me._ticketTypeLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ticketTypeLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ticketTypeLookupTableAdapter.Connection
                End If
                If ((Not (Me._statusLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._statusLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._statusLookupTableAdapter.Connection
                End If
                If ((Not (Me._reasonLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._reasonLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._reasonLookupTableAdapter.Connection
                End If
                If ((Not (Me._cylinderTypeLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cylinderTypeLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cylinderTypeLookupTableAdapter.Connection
                End If
                If ((Not (Me._dailyCompressorTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyCompressorTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyCompressorTableAdapter.Connection
                End If
                If ((Not (Me._dailyPlungerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyPlungerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyPlungerTableAdapter.Connection
                End If
                If ((Not (Me._dailyDehydratorTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyDehydratorTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyDehydratorTableAdapter.Connection
                End If
                If ((Not (Me._dailyWellTestTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyWellTestTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyWellTestTableAdapter.Connection
                End If
                If ((Not (Me._dailyStatusTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyStatusTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyStatusTableAdapter.Connection
                End If
                If ((Not (Me._dailyOtherDailyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyOtherDailyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyOtherDailyTableAdapter.Connection
                End If
                If ((Not (Me._dailyOtherMonthlyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyOtherMonthlyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyOtherMonthlyTableAdapter.Connection
                End If
                If ((Not (Me._dailyRunTicketTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyRunTicketTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyRunTicketTableAdapter.Connection
                End If
                If ((Not (Me._dailyWaterHaulsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyWaterHaulsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyWaterHaulsTableAdapter.Connection
                End If
                If ((Not (Me._mechReasonLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mechReasonLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mechReasonLookupTableAdapter.Connection
                End If
                If ((Not (Me._dailyPlungerPreviousOneDayTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyPlungerPreviousOneDayTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyPlungerPreviousOneDayTableAdapter.Connection
                End If
                If ((Not (Me._dailyPlungerPreviousTwoDayTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyPlungerPreviousTwoDayTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyPlungerPreviousTwoDayTableAdapter.Connection
                End If
                If ((Not (Me._dailyLACTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyLACTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyLACTTableAdapter.Connection
                End If
                If ((Not (Me._dailyWaterMeterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyWaterMeterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyWaterMeterTableAdapter.Connection
                End If
                If ((Not (Me._dispositionCodeLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dispositionCodeLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dispositionCodeLookupTableAdapter.Connection
                End If
                If ((Not (Me._dailyTicketTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyTicketTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyTicketTableAdapter.Connection
                End If
                If ((Not (Me._monthlyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._monthlyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._monthlyTableAdapter.Connection
                End If
                If ((Not (Me._settingsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._settingsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._settingsTableAdapter.Connection
                End If
                If ((Not (Me._equipmentCompressorTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentCompressorTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentCompressorTableAdapter.Connection
                End If
                If ((Not (Me._equipmentPlungerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentPlungerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentPlungerTableAdapter.Connection
                End If
                If ((Not (Me._equipmentPumpingUnitTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentPumpingUnitTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentPumpingUnitTableAdapter.Connection
                End If
                If ((Not (Me._equipmentSubPumpTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentSubPumpTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentSubPumpTableAdapter.Connection
                End If
                If ((Not (Me._equipmentWellTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentWellTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentWellTableAdapter.Connection
                End If
                If ((Not (Me._condReasonLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._condReasonLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._condReasonLookupTableAdapter.Connection
                End If
                If ((Not (Me._lookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lookupTableAdapter.Connection
                End If
                If ((Not (Me._pumpingUnitReasonLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pumpingUnitReasonLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pumpingUnitReasonLookupTableAdapter.Connection
                End If
                If ((Not (Me._lease2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lease2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._lease2TableAdapter.Connection
                End If
                If ((Not (Me._lookup2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lookup2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._lookup2TableAdapter.Connection
                End If
                If ((Not (Me._dailyOilMeterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyOilMeterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyOilMeterTableAdapter.Connection
                End If
                If ((Not (Me._groupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._groupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._groupTableAdapter.Connection
                End If
                If ((Not (Me._transporterLookupTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._transporterLookupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._transporterLookupTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
    End Class
    
End Namespace
