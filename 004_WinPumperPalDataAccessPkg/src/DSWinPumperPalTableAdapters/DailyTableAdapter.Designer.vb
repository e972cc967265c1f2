Option Strict Off
Option Explicit On

Namespace DSWinPumperPalTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DailyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Daily"
            tableMapping.ColumnMappings.Add("PropertyNumber", "PropertyNumber")
            tableMapping.ColumnMappings.Add("Date", "Date")
            tableMapping.ColumnMappings.Add("GasProduction", "GasProduction")
            tableMapping.ColumnMappings.Add("OilProduction", "OilProduction")
            tableMapping.ColumnMappings.Add("WaterProduction", "WaterProduction")
            tableMapping.ColumnMappings.Add("HoursProduced", "HoursProduced")
            tableMapping.ColumnMappings.Add("SalesTime", "SalesTime")
            tableMapping.ColumnMappings.Add("ChokeSize", "ChokeSize")
            tableMapping.ColumnMappings.Add("TubingPressure", "TubingPressure")
            tableMapping.ColumnMappings.Add("CasingPressure", "CasingPressure")
            tableMapping.ColumnMappings.Add("LinePressure", "LinePressure")
            tableMapping.ColumnMappings.Add("Comments", "Comments")
            tableMapping.ColumnMappings.Add("Source", "Source")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("TankGauge1", "TankGauge1")
            tableMapping.ColumnMappings.Add("TankGauge2", "TankGauge2")
            tableMapping.ColumnMappings.Add("TankGauge3", "TankGauge3")
            tableMapping.ColumnMappings.Add("TankGauge4", "TankGauge4")
            tableMapping.ColumnMappings.Add("TankGauge5", "TankGauge5")
            tableMapping.ColumnMappings.Add("TankGauge6", "TankGauge6")
            tableMapping.ColumnMappings.Add("TankGauge7", "TankGauge7")
            tableMapping.ColumnMappings.Add("TankGauge8", "TankGauge8")
            tableMapping.ColumnMappings.Add("TankGauge9", "TankGauge9")
            tableMapping.ColumnMappings.Add("TankGauge10", "TankGauge10")
            tableMapping.ColumnMappings.Add("TankGauge11", "TankGauge11")
            tableMapping.ColumnMappings.Add("TankGauge12", "TankGauge12")
            tableMapping.ColumnMappings.Add("OilSales", "OilSales")
            tableMapping.ColumnMappings.Add("WaterDisposition", "WaterDisposition")
            tableMapping.ColumnMappings.Add("ProducingMethod", "ProducingMethod")
            tableMapping.ColumnMappings.Add("ShutInPressure", "ShutInPressure")
            tableMapping.ColumnMappings.Add("ShutInHours", "ShutInHours")
            tableMapping.ColumnMappings.Add("CheckMeterGasProduction", "CheckMeterGasProduction")
            tableMapping.ColumnMappings.Add("OilStock", "OilStock")
            tableMapping.ColumnMappings.Add("WaterStock", "WaterStock")
            tableMapping.ColumnMappings.Add("CheckOilProduction", "CheckOilProduction")
            tableMapping.ColumnMappings.Add("CheckWaterProduction", "CheckWaterProduction")
            tableMapping.ColumnMappings.Add("GasPlateSize", "GasPlateSize")
            tableMapping.ColumnMappings.Add("GasChartType", "GasChartType")
            tableMapping.ColumnMappings.Add("GasCoefficient", "GasCoefficient")
            tableMapping.ColumnMappings.Add("GasCum", "GasCum")
            tableMapping.ColumnMappings.Add("GasTemperature", "GasTemperature")
            tableMapping.ColumnMappings.Add("GasDifferential", "GasDifferential")
            tableMapping.ColumnMappings.Add("Reason1", "Reason1")
            tableMapping.ColumnMappings.Add("Reason2", "Reason2")
            tableMapping.ColumnMappings.Add("Modified", "Modified")
            tableMapping.ColumnMappings.Add("User", "User")
            tableMapping.ColumnMappings.Add("WaterDrawoff", "WaterDrawoff")
            tableMapping.ColumnMappings.Add("OilAdjustment", "OilAdjustment")
            tableMapping.ColumnMappings.Add("OilTransferOn", "OilTransferOn")
            tableMapping.ColumnMappings.Add("WaterTransferOn", "WaterTransferOn")
            tableMapping.ColumnMappings.Add("TestDate", "TestDate")
            tableMapping.ColumnMappings.Add("StatusDate", "StatusDate")
            tableMapping.ColumnMappings.Add("ProcessingStatus", "ProcessingStatus")
            tableMapping.ColumnMappings.Add("ProcessingMessage", "ProcessingMessage")
            tableMapping.ColumnMappings.Add("CalcGas", "CalcGas")
            tableMapping.ColumnMappings.Add("FuelGas", "FuelGas")
            tableMapping.ColumnMappings.Add("GasStaticRoots", "GasStaticRoots")
            tableMapping.ColumnMappings.Add("GasDifferentialRoots", "GasDifferentialRoots")
            tableMapping.ColumnMappings.Add("PumpingUnitDowntime", "PumpingUnitDowntime")
            tableMapping.ColumnMappings.Add("PumpingUnitReason", "PumpingUnitReason")
            tableMapping.ColumnMappings.Add("TreatWithLeaseOil", "TreatWithLeaseOil")
            tableMapping.ColumnMappings.Add("BHP", "BHP")
            tableMapping.ColumnMappings.Add("GasMeter1Rate", "GasMeter1Rate")
            tableMapping.ColumnMappings.Add("GasMeter2Rate", "GasMeter2Rate")
            tableMapping.ColumnMappings.Add("GasMeter3Rate", "GasMeter3Rate")
            tableMapping.ColumnMappings.Add("GasLinePressure2", "GasLinePressure2")
            tableMapping.ColumnMappings.Add("GasLinePressure3", "GasLinePressure3")
            tableMapping.ColumnMappings.Add("GasDifferential2", "GasDifferential2")
            tableMapping.ColumnMappings.Add("GasDifferential3", "GasDifferential3")
            tableMapping.ColumnMappings.Add("GasInjection", "GasInjection")
            tableMapping.ColumnMappings.Add("GasFlare", "GasFlare")
            tableMapping.ColumnMappings.Add("WaterInjection", "WaterInjection")
            tableMapping.ColumnMappings.Add("WaterSupply", "WaterSupply")
            tableMapping.ColumnMappings.Add("DataCollectionTime", "DataCollectionTime")
            tableMapping.ColumnMappings.Add("GasBuyBack", "GasBuyBack")
            tableMapping.ColumnMappings.Add("GasSpotRate", "GasSpotRate")
            tableMapping.ColumnMappings.Add("GasScada", "GasScada")
            tableMapping.ColumnMappings.Add("GasScadaI", "GasScadaI")
            tableMapping.ColumnMappings.Add("GasScadaLinePressure", "GasScadaLinePressure")
            tableMapping.ColumnMappings.Add("JetPumpInjectionRate", "JetPumpInjectionRate")
            tableMapping.ColumnMappings.Add("JetPumpInjPres", "JetPumpInjPres")
            tableMapping.ColumnMappings.Add("Chlorides", "Chlorides")
            tableMapping.ColumnMappings.Add("PumpIntakePres", "PumpIntakePres")
            tableMapping.ColumnMappings.Add("SubPumpFrequency", "SubPumpFrequency")
            tableMapping.ColumnMappings.Add("UpstreamPres", "UpstreamPres")
            tableMapping.ColumnMappings.Add("WaterSpecGrav", "WaterSpecGrav")
            tableMapping.ColumnMappings.Add("LWTR", "LWTR")
            tableMapping.ColumnMappings.Add("SPM", "SPM")
            tableMapping.ColumnMappings.Add("GLValveDepth", "GLValveDepth")
            tableMapping.ColumnMappings.Add("BHPtbg", "BHPtbg")
            tableMapping.ColumnMappings.Add("BHPcsg", "BHPcsg")
            tableMapping.ColumnMappings.Add("FluidLevel", "FluidLevel")
            tableMapping.ColumnMappings.Add("PumpFillage", "PumpFillage")
            tableMapping.ColumnMappings.Add("ChokeCasing", "ChokeCasing")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Daily] WHERE (([PropertyNumber] = @Original_PropertyNumber) AND (["& _ 
                "Date] = @Original_Date))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PropertyNumber", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Date", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Daily] ([PropertyNumber], [Date], [GasProduction], [OilProduction],"& _ 
                " [WaterProduction], [HoursProduced], [SalesTime], [ChokeSize], [TubingPressure], "& _ 
                "[CasingPressure], [LinePressure], [Comments], [Source], [Status], [TankGauge1], "& _ 
                "[TankGauge2], [TankGauge3], [TankGauge4], [TankGauge5], [TankGauge6], [TankGauge"& _ 
                "7], [TankGauge8], [TankGauge9], [TankGauge10], [TankGauge11], [TankGauge12], [Oi"& _ 
                "lSales], [WaterDisposition], [ProducingMethod], [ShutInPressure], [ShutInHours],"& _ 
                " [CheckMeterGasProduction], [OilStock], [WaterStock], [CheckOilProduction], [Che"& _ 
                "ckWaterProduction], [GasPlateSize], [GasChartType], [GasCoefficient], [GasCum], "& _ 
                "[GasTemperature], [GasDifferential], [Reason1], [Reason2], [Modified], [WaterDra"& _ 
                "woff], [OilAdjustment], [OilTransferOn], [WaterTransferOn], [TestDate], [StatusD"& _ 
                "ate], [ProcessingStatus], [ProcessingMessage], [User], [CalcGas], [FuelGas], [Ga"& _ 
                "sStaticRoots], [GasDifferentialRoots], [PumpingUnitDowntime], [PumpingUnitReason"& _ 
                "], [TreatWithLeaseOil], [BHP], [GasMeter1Rate], [GasMeter2Rate], [GasMeter3Rate]"& _ 
                ", [GasLinePressure2], [GasLinePressure3], [GasDifferential2], [GasDifferential3]"& _ 
                ", [GasInjection], [GasFlare], [WaterInjection], [WaterSupply], [DataCollectionTi"& _ 
                "me], [GasBuyBack], [GasSpotRate], [GasScada], [GasScadaI], [GasScadaLinePressure"& _ 
                "], [JetPumpInjectionRate], [JetPumpInjPres], [Chlorides], [PumpIntakePres], [Sub"& _ 
                "PumpFrequency], [UpstreamPres], [WaterSpecGrav], [LWTR], [SPM], [GLValveDepth], "& _ 
                "[BHPtbg], [BHPcsg], [FluidLevel], [PumpFillage], [ChokeCasing]) VALUES (@Propert"& _ 
                "yNumber, @Date, @GasProduction, @OilProduction, @WaterProduction, @HoursProduced"& _ 
                ", @SalesTime, @ChokeSize, @TubingPressure, @CasingPressure, @LinePressure, @Comm"& _ 
                "ents, @Source, @Status, @TankGauge1, @TankGauge2, @TankGauge3, @TankGauge4, @Tan"& _ 
                "kGauge5, @TankGauge6, @TankGauge7, @TankGauge8, @TankGauge9, @TankGauge10, @Tank"& _ 
                "Gauge11, @TankGauge12, @OilSales, @WaterDisposition, @ProducingMethod, @ShutInPr"& _ 
                "essure, @ShutInHours, @CheckMeterGasProduction, @OilStock, @WaterStock, @CheckOi"& _ 
                "lProduction, @CheckWaterProduction, @GasPlateSize, @GasChartType, @GasCoefficien"& _ 
                "t, @GasCum, @GasTemperature, @GasDifferential, @Reason1, @Reason2, @Modified, @W"& _ 
                "aterDrawoff, @OilAdjustment, @OilTransferOn, @WaterTransferOn, @TestDate, @Statu"& _ 
                "sDate, @ProcessingStatus, @ProcessingMessage, @User, @CalcGas, @FuelGas, @GasSta"& _ 
                "ticRoots, @GasDifferentialRoots, @PumpingUnitDowntime, @PumpingUnitReason, @Trea"& _ 
                "tWithLeaseOil, @BHP, @GasMeter1Rate, @GasMeter2Rate, @GasMeter3Rate, @GasLinePre"& _ 
                "ssure2, @GasLinePressure3, @GasDifferential2, @GasDifferential3, @GasInjection, "& _ 
                "@GasFlare, @WaterInjection, @WaterSupply, @DataCollectionTime, @GasBuyBack, @Gas"& _ 
                "SpotRate, @GasScada, @GasScadaI, @GasScadaLinePressure, @JetPumpInjectionRate, @J"& _ 
                "etPumpInjPres, @Chlorides, @PumpIntakePres, @SubPumpFrequency, @UpstreamPres, @W"& _ 
                "aterSpecGrav, @LWTR, @SPM, @GLValveDepth, @BHPtbg, @BHPcsg, @FluidLevel, @PumpFi"& _ 
                "llage, @ChokeCasing)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "OilProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@HoursProduced", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "HoursProduced", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SalesTime", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "SalesTime", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ChokeSize", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ChokeSize", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TubingPressure", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TubingPressure", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CasingPressure", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "CasingPressure", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@LinePressure", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "LinePressure", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Comments", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Comments", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Source", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Source", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge7", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge8", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge9", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge10", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge11", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge12", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilSales", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "OilSales", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterDisposition", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterDisposition", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ProducingMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ProducingMethod", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ShutInPressure", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ShutInPressure", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ShutInHours", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ShutInHours", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CheckMeterGasProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "CheckMeterGasProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilStock", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "OilStock", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterStock", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterStock", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CheckOilProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "CheckOilProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CheckWaterProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "CheckWaterProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasPlateSize", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasPlateSize", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasChartType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasChartType", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasCoefficient", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasCoefficient", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasCum", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasCum", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasTemperature", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasTemperature", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasDifferential", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasDifferential", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Reason1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Reason1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Reason2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Reason2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Modified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Modified", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterDrawoff", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterDrawoff", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilAdjustment", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "OilAdjustment", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilTransferOn", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "OilTransferOn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterTransferOn", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterTransferOn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TestDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TestDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@StatusDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "StatusDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ProcessingStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ProcessingStatus", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ProcessingMessage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ProcessingMessage", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@User", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "User", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CalcGas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "CalcGas", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@FuelGas", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "FuelGas", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasStaticRoots", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasStaticRoots", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasDifferentialRoots", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasDifferentialRoots", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpingUnitDowntime", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PumpingUnitDowntime", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpingUnitReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PumpingUnitReason", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TreatWithLeaseOil", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TreatWithLeaseOil", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@BHP", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "BHP", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeter1Rate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasMeter1Rate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeter2Rate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasMeter2Rate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeter3Rate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasMeter3Rate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasLinePressure2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasLinePressure2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasLinePressure3", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasLinePressure3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasDifferential2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasDifferential2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasDifferential3", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasDifferential3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasInjection", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasInjection", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasFlare", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasFlare", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterInjection", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterInjection", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterSupply", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterSupply", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DataCollectionTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "DataCollectionTime", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasBuyBack", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasBuyBack", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasSpotRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasSpotRate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasScada", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasScada", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasScadaI", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasScadaI", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasScadaLinePressure", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasScadaLinePressure", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@JetPumpInjectionRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "JetPumpInjectionRate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@JetPumpInjPres", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "JetPumpInjPres", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Chlorides", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Chlorides", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpIntakePres", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PumpIntakePres", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SubPumpFrequency", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "SubPumpFrequency", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@UpstreamPres", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "UpstreamPres", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterSpecGrav", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterSpecGrav", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@LWTR", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "LWTR", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SPM", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "SPM", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GLValveDepth", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GLValveDepth", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@BHPtbg", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "BHPtbg", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@BHPcsg", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "BHPcsg", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@FluidLevel", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "FluidLevel", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpFillage", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PumpFillage", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ChokeCasing", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ChokeCasing", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Daily] SET [PropertyNumber] = @PropertyNumber, [Date] = @Date, [GasProduc"& _ 
                "tion] = @GasProduction, [OilProduction] = @OilProduction, [WaterProduction] = @W"& _ 
                "aterProduction, [HoursProduced] = @HoursProduced, [SalesTime] = @SalesTime, [Cho"& _ 
                "keSize] = @ChokeSize, [TubingPressure] = @TubingPressure, [CasingPressure] = @Ca"& _ 
                "singPressure, [LinePressure] = @LinePressure, [Comments] = @Comments, [Source] ="& _ 
                " @Source, [Status] = @Status, [TankGauge1] = @TankGauge1, [TankGauge2] = @TankGa"& _ 
                "uge2, [TankGauge3] = @TankGauge3, [TankGauge4] = @TankGauge4, [TankGauge5] = @Tan"& _ 
                "kGauge5, [TankGauge6] = @TankGauge6, [TankGauge7] = @TankGauge7, [TankGauge8] = @"& _ 
                "TankGauge8, [TankGauge9] = @TankGauge9, [TankGauge10] = @TankGauge10, [TankGauge1"& _ 
                "1] = @TankGauge11, [TankGauge12] = @TankGauge12, [OilSales] = @OilSales, [WaterD"& _ 
                "isposition] = @WaterDisposition, [ProducingMethod] = @ProducingMethod, [ShutInPr"& _ 
                "essure] = @ShutInPressure, [ShutInHours] = @ShutInHours, [CheckMeterGasProductio"& _ 
                "n] = @CheckMeterGasProduction, [OilStock] = @OilStock, [WaterStock] = @WaterStoc"& _ 
                "k, [CheckOilProduction] = @CheckOilProduction, [CheckWaterProduction] = @CheckWat"& _ 
                "erProduction, [GasPlateSize] = @GasPlateSize, [GasChartType] = @GasChartType, [G"& _ 
                "asCoefficient] = @GasCoefficient, [GasCum] = @GasCum, [GasTemperature] = @GasTem"& _ 
                "perature, [GasDifferential] = @GasDifferential, [Reason1] = @Reason1, [Reason2] "& _ 
                "= @Reason2, [Modified] = @Modified, [WaterDrawoff] = @WaterDrawoff, [OilAdjustme"& _ 
                "nt] = @OilAdjustment, [OilTransferOn] = @OilTransferOn, [WaterTransferOn] = @Wat"& _ 
                "erTransferOn, [TestDate] = @TestDate, [StatusDate] = @StatusDate, [ProcessingStat"& _ 
                "us] = @ProcessingStatus, [ProcessingMessage] = @ProcessingMessage, [User] = @Use"& _ 
                "r, [CalcGas] = @CalcGas, [FuelGas] = @FuelGas, [GasStaticRoots] = @GasStaticRoots"& _ 
                ", [GasDifferentialRoots] = @GasDifferentialRoots, [PumpingUnitDowntime] = @Pumpin"& _ 
                "gUnitDowntime, [PumpingUnitReason] = @PumpingUnitReason, [TreatWithLeaseOil] = @T"& _ 
                "reatWithLeaseOil, [BHP] = @BHP, [GasMeter1Rate] = @GasMeter1Rate, [GasMeter2Rate]"& _ 
                " = @GasMeter2Rate, [GasMeter3Rate] = @GasMeter3Rate, [GasLinePressure2] = @GasLin"& _ 
                "ePressure2, [GasLinePressure3] = @GasLinePressure3, [GasDifferential2] = @GasDiff"& _ 
                "erential2, [GasDifferential3] = @GasDifferential3, [GasInjection] = @GasInjectio"& _ 
                "n, [GasFlare] = @GasFlare, [WaterInjection] = @WaterInjection, [WaterSupply] = @W"& _ 
                "aterSupply, [DataCollectionTime] = @DataCollectionTime, [GasBuyBack] = @GasBuyBac"& _ 
                "k, [GasSpotRate] = @GasSpotRate, [GasScada] = @GasScada, [GasScadaI] = @GasScadaI"& _ 
                ", [GasScadaLinePressure] = @GasScadaLinePressure, [JetPumpInjectionRate] = @JetPu"& _ 
                "mpInjectionRate, [JetPumpInjPres] = @JetPumpInjPres, [Chlorides] = @Chlorides, [P"& _ 
                "umpIntakePres] = @PumpIntakePres, [SubPumpFrequency] = @SubPumpFrequency, [Upstre"& _ 
                "amPres] = @UpstreamPres, [WaterSpecGrav] = @WaterSpecGrav, [LWTR] = @LWTR, [SPM] "& _ 
                "= @SPM, [GLValveDepth] = @GLValveDepth, [BHPtbg] = @BHPtbg, [BHPcsg] = @BHPcsg, ["& _ 
                "FluidLevel] = @FluidLevel, [PumpFillage] = @PumpFillage, [ChokeCasing] = @ChokeCa"& _ 
                "sing WHERE (([PropertyNumber] = @Original_PropertyNumber) AND ([Date] = @Origina"& _ 
                "l_Date))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "OilProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@HoursProduced", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "HoursProduced", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SalesTime", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "SalesTime", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ChokeSize", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ChokeSize", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TubingPressure", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TubingPressure", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CasingPressure", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "CasingPressure", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@LinePressure", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "LinePressure", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Comments", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Comments", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Source", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Source", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge4", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge5", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge6", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge7", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge8", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge9", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge10", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge11", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankGauge12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TankGauge12", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilSales", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "OilSales", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterDisposition", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterDisposition", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ProducingMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ProducingMethod", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ShutInPressure", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ShutInPressure", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ShutInHours", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ShutInHours", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CheckMeterGasProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "CheckMeterGasProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilStock", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "OilStock", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterStock", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterStock", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CheckOilProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "CheckOilProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CheckWaterProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "CheckWaterProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasPlateSize", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasPlateSize", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasChartType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasChartType", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasCoefficient", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasCoefficient", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasCum", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasCum", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasTemperature", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasTemperature", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasDifferential", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasDifferential", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Reason1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Reason1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Reason2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Reason2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Modified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Modified", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterDrawoff", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterDrawoff", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilAdjustment", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "OilAdjustment", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilTransferOn", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "OilTransferOn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterTransferOn", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterTransferOn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TestDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TestDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@StatusDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "StatusDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ProcessingStatus", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ProcessingStatus", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ProcessingMessage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ProcessingMessage", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@User", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "User", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CalcGas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "CalcGas", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@FuelGas", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "FuelGas", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasStaticRoots", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasStaticRoots", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasDifferentialRoots", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasDifferentialRoots", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpingUnitDowntime", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PumpingUnitDowntime", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpingUnitReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PumpingUnitReason", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TreatWithLeaseOil", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "TreatWithLeaseOil", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@BHP", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "BHP", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeter1Rate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasMeter1Rate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeter2Rate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasMeter2Rate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeter3Rate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasMeter3Rate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasLinePressure2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasLinePressure2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasLinePressure3", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasLinePressure3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasDifferential2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasDifferential2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasDifferential3", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasDifferential3", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasInjection", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasInjection", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasFlare", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasFlare", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterInjection", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterInjection", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterSupply", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterSupply", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DataCollectionTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "DataCollectionTime", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasBuyBack", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasBuyBack", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasSpotRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasSpotRate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasScada", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasScada", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasScadaI", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasScadaI", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasScadaLinePressure", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GasScadaLinePressure", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@JetPumpInjectionRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "JetPumpInjectionRate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@JetPumpInjPres", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "JetPumpInjPres", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Chlorides", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Chlorides", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpIntakePres", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PumpIntakePres", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SubPumpFrequency", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "SubPumpFrequency", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@UpstreamPres", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "UpstreamPres", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterSpecGrav", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "WaterSpecGrav", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@LWTR", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "LWTR", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SPM", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "SPM", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GLValveDepth", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "GLValveDepth", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@BHPtbg", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "BHPtbg", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@BHPcsg", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "BHPcsg", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@FluidLevel", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "FluidLevel", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpFillage", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PumpFillage", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ChokeCasing", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "ChokeCasing", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PropertyNumber", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Date", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.WinPumperPalConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT PropertyNumber, Date, GasProduction, OilProduction, WaterProduction, Hours"& _ 
                "Produced, SalesTime, ChokeSize, TubingPressure, CasingPressure, LinePressure, Co"& _ 
                "mments, Source, Status, TankGauge1, TankGauge2, TankGauge3, TankGauge4, TankGaug"& _ 
                "e5, TankGauge6, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             TankGauge7, TankGauge8,"& _ 
                " TankGauge9, TankGauge10, TankGauge11, TankGauge12, OilSales, WaterDisposition, "& _ 
                "ProducingMethod, ShutInPressure, ShutInHours, CheckMeterGasProduction, OilStock,"& _ 
                " WaterStock, CheckOilProduction, CheckWaterProduction, GasPlateSize, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             G"& _ 
                "asChartType, GasCoefficient, GasCum, GasTemperature, GasDifferential, Reason1, R"& _ 
                "eason2, Modified, WaterDrawoff, OilAdjustment, OilTransferOn, WaterTransferOn, T"& _ 
                "estDate, StatusDate, ProcessingStatus, ProcessingMessage, [User], CalcGas, FuelG"& _ 
                "as, GasStaticRoots, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             GasDifferentialRoots, PumpingUnitDowntime, PumpingUnitReason, TreatWithLeaseO"& _ 
                "il, BHP, GasMeter1Rate, GasMeter2Rate, GasMeter3Rate, GasLinePressure2, GasLinePr"& _ 
                "essure3, GasDifferential2, GasDifferential3, GasInjection, GasFlare, WaterInjecti"& _ 
                "on, WaterSupply, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             DataCollectionTime, GasBuyBack, GasSpotRate, GasScada, GasScadaI, GasScadaLineP"& _ 
                "ressure, JetPumpInjectionRate, JetPumpInjPres, Chlorides, PumpIntakePres, SubPump"& _ 
                "Frequency, UpstreamPres, WaterSpecGrav, LWTR, SPM, GLValveDepth, BHPtbg, BHPcsg, "& _ 
                "FluidLevel, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             PumpFillage, ChokeCasing"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   Daily"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER B"& _ 
                "Y PropertyNumber, Date"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT BHP, BHPcsg, BHPtbg, CalcGas, CasingPressure, CheckMeterGasProduction, Che"& _ 
                "ckOilProduction, CheckWaterProduction, Chlorides, ChokeCasing, ChokeSize, Commen"& _ 
                "ts, DataCollectionTime, Date, FluidLevel, FuelGas, GLValveDepth, GasBuyBack, Gas"& _ 
                "ChartType, GasCoefficient, GasCum, GasDifferential, GasDifferential2, GasDifferen"& _ 
                "tial3, GasDifferentialRoots, GasFlare, GasInjection, GasLinePressure2, GasLinePre"& _ 
                "ssure3, GasMeter1Rate, GasMeter2Rate, GasMeter3Rate, GasPlateSize, GasProduction,"& _ 
                " GasScada, GasScadaI, GasScadaLinePressure, GasSpotRate, GasStaticRoots, GasTempe"& _ 
                "rature, HoursProduced, JetPumpInjPres, JetPumpInjectionRate, LWTR, LinePressure, "& _ 
                "Modified, OilAdjustment, OilProduction, OilSales, OilStock, OilTransferOn, Proces"& _ 
                "singMessage, ProcessingStatus, ProducingMethod, PropertyNumber, PumpFillage, Pump"& _ 
                "IntakePres, PumpingUnitDowntime, PumpingUnitReason, Reason1, Reason2, SPM, SalesT"& _ 
                "ime, ShutInHours, ShutInPressure, Source, Status, StatusDate, SubPumpFrequency, "& _ 
                "TankGauge1, TankGauge10, TankGauge11, TankGauge12, TankGauge2, TankGauge3, TankGa"& _ 
                "uge4, TankGauge5, TankGauge6, TankGauge7, TankGauge8, TankGauge9, TestDate, Treat"& _ 
                "WithLeaseOil, TubingPressure, UpstreamPres, [User], WaterDisposition, WaterDrawo"& _ 
                "ff, WaterInjection, WaterProduction, WaterSpecGrav, WaterStock, WaterSupply, Wate"& _ 
                "rTransferOn FROM Daily WHERE (PropertyNumber = @PropertyNumber) AND (Date = @Dat"& _ 
                "e) ORDER BY PropertyNumber, Date"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Date", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT BHP, BHPcsg, BHPtbg, CalcGas, CasingPressure, CheckMeterGasProduction, Che"& _ 
                "ckOilProduction, CheckWaterProduction, Chlorides, ChokeCasing, ChokeSize, Commen"& _ 
                "ts, DataCollectionTime, Date, FluidLevel, FuelGas, GLValveDepth, GasBuyBack, Gas"& _ 
                "ChartType, GasCoefficient, GasCum, GasDifferential, GasDifferential2, GasDifferen"& _ 
                "tial3, GasDifferentialRoots, GasFlare, GasInjection, GasLinePressure2, GasLinePre"& _ 
                "ssure3, GasMeter1Rate, GasMeter2Rate, GasMeter3Rate, GasPlateSize, GasProduction,"& _ 
                " GasScada, GasScadaI, GasScadaLinePressure, GasSpotRate, GasStaticRoots, GasTempe"& _ 
                "rature, HoursProduced, JetPumpInjPres, JetPumpInjectionRate, LWTR, LinePressure, "& _ 
                "Modified, OilAdjustment, OilProduction, OilSales, OilStock, OilTransferOn, Proces"& _ 
                "singMessage, ProcessingStatus, ProducingMethod, PropertyNumber, PumpFillage, Pump"& _ 
                "IntakePres, PumpingUnitDowntime, PumpingUnitReason, Reason1, Reason2, SPM, SalesT"& _ 
                "ime, ShutInHours, ShutInPressure, Source, Status, StatusDate, SubPumpFrequency, "& _ 
                "TankGauge1, TankGauge10, TankGauge11, TankGauge12, TankGauge2, TankGauge3, TankGa"& _ 
                "uge4, TankGauge5, TankGauge6, TankGauge7, TankGauge8, TankGauge9, TestDate, Treat"& _ 
                "WithLeaseOil, TubingPressure, UpstreamPres, [User], WaterDisposition, WaterDrawo"& _ 
                "ff, WaterInjection, WaterProduction, WaterSpecGrav, WaterStock, WaterSupply, Wate"& _ 
                "rTransferOn FROM Daily WHERE (PropertyNumber = @PropertyNumber) AND (Date >= @Be"& _ 
                "ginDate) AND (Date <= @EndDate) ORDER BY PropertyNumber, Date DESC"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@BeginDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@EndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT BHP, BHPcsg, BHPtbg, CalcGas, CasingPressure, CheckMeterGasProduction, Che"& _ 
                "ckOilProduction, CheckWaterProduction, Chlorides, ChokeCasing, ChokeSize, Commen"& _ 
                "ts, DataCollectionTime, Date, FluidLevel, FuelGas, GLValveDepth, GasBuyBack, Gas"& _ 
                "ChartType, GasCoefficient, GasCum, GasDifferential, GasDifferential2, GasDifferen"& _ 
                "tial3, GasDifferentialRoots, GasFlare, GasInjection, GasLinePressure2, GasLinePre"& _ 
                "ssure3, GasMeter1Rate, GasMeter2Rate, GasMeter3Rate, GasPlateSize, GasProduction,"& _ 
                " GasScada, GasScadaI, GasScadaLinePressure, GasSpotRate, GasStaticRoots, GasTempe"& _ 
                "rature, HoursProduced, JetPumpInjPres, JetPumpInjectionRate, LWTR, LinePressure, "& _ 
                "Modified, OilAdjustment, OilProduction, OilSales, OilStock, OilTransferOn, Proces"& _ 
                "singMessage, ProcessingStatus, ProducingMethod, PropertyNumber, PumpFillage, Pump"& _ 
                "IntakePres, PumpingUnitDowntime, PumpingUnitReason, Reason1, Reason2, SPM, SalesT"& _ 
                "ime, ShutInHours, ShutInPressure, Source, Status, StatusDate, SubPumpFrequency, "& _ 
                "TankGauge1, TankGauge10, TankGauge11, TankGauge12, TankGauge2, TankGauge3, TankGa"& _ 
                "uge4, TankGauge5, TankGauge6, TankGauge7, TankGauge8, TankGauge9, TestDate, Treat"& _ 
                "WithLeaseOil, TubingPressure, UpstreamPres, [User], WaterDisposition, WaterDrawo"& _ 
                "ff, WaterInjection, WaterProduction, WaterSpecGrav, WaterStock, WaterSupply, Wate"& _ 
                "rTransferOn FROM Daily WHERE (PropertyNumber = @PropertyNumber) ORDER BY Date DES"& _ 
                "C"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SELECT COUNT(*)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      FROM Daily"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      WHERE PropertyNumber=@PropertyNumber AND "& _ 
                "Date=@Date"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Date", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(5) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT TOP(1) Date, GasCum, PropertyNumber"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   Daily"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHER"& _ 
                "E (PropertyNumber = @PropertyNumber) AND (Date BETWEEN @BegDate AND @EndDate) AN"& _ 
                "D (NOT (GasCum IS NULL))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Date DESC"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, 0, 0, "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@BegDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@EndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DSWinPumperPal.DailyDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DSWinPumperPal.DailyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DSWinPumperPal.DailyDataTable = New DSWinPumperPal.DailyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByID(ByVal dataTable As DSWinPumperPal.DailyDataTable, ByVal PropertyNumber As String, ByVal _Date As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_Date,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByID(ByVal PropertyNumber As String, ByVal _Date As Date) As DSWinPumperPal.DailyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_Date,Date)
            Dim dataTable As DSWinPumperPal.DailyDataTable = New DSWinPumperPal.DailyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByLeaseAndDateRange(ByVal dataTable As DSWinPumperPal.DailyDataTable, ByVal PropertyNumber As String, ByVal BeginDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(BeginDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(EndDate,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByLeaseAndDateRange(ByVal PropertyNumber As String, ByVal BeginDate As Date, ByVal EndDate As Date) As DSWinPumperPal.DailyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(BeginDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(EndDate,Date)
            Dim dataTable As DSWinPumperPal.DailyDataTable = New DSWinPumperPal.DailyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillMostRecentByLease(ByVal dataTable As DSWinPumperPal.DailyDataTable, ByVal PropertyNumber As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataMostRecentByLease(ByVal PropertyNumber As String) As DSWinPumperPal.DailyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Dim dataTable As DSWinPumperPal.DailyDataTable = New DSWinPumperPal.DailyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetPrevCum(ByVal PropertyNumber As String, ByVal BegDate As Date, ByVal EndDate As Date) As DSWinPumperPal.DailyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(BegDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(EndDate,Date)
            Dim dataTable As DSWinPumperPal.DailyDataTable = New DSWinPumperPal.DailyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DSWinPumperPal.DailyDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DSWinPumperPal) As Integer
            Return Me.Adapter.Update(dataSet, "Daily")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_PropertyNumber As String, ByVal Original_Date As Date) As Integer
            If (Original_PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PropertyNumber")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_PropertyNumber,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Date,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal PropertyNumber As String,  _
                    ByVal _Date As Date,  _
                    ByVal GasProduction As Global.System.Nullable(Of Double),  _
                    ByVal OilProduction As Global.System.Nullable(Of Double),  _
                    ByVal WaterProduction As Global.System.Nullable(Of Double),  _
                    ByVal HoursProduced As Global.System.Nullable(Of Single),  _
                    ByVal SalesTime As Global.System.Nullable(Of Single),  _
                    ByVal ChokeSize As Global.System.Nullable(Of Single),  _
                    ByVal TubingPressure As Global.System.Nullable(Of Single),  _
                    ByVal CasingPressure As Global.System.Nullable(Of Single),  _
                    ByVal LinePressure As Global.System.Nullable(Of Single),  _
                    ByVal Comments As String,  _
                    ByVal Source As String,  _
                    ByVal Status As String,  _
                    ByVal TankGauge1 As String,  _
                    ByVal TankGauge2 As String,  _
                    ByVal TankGauge3 As String,  _
                    ByVal TankGauge4 As String,  _
                    ByVal TankGauge5 As String,  _
                    ByVal TankGauge6 As String,  _
                    ByVal TankGauge7 As String,  _
                    ByVal TankGauge8 As String,  _
                    ByVal TankGauge9 As String,  _
                    ByVal TankGauge10 As String,  _
                    ByVal TankGauge11 As String,  _
                    ByVal TankGauge12 As String,  _
                    ByVal OilSales As Global.System.Nullable(Of Double),  _
                    ByVal WaterDisposition As Global.System.Nullable(Of Double),  _
                    ByVal ProducingMethod As String,  _
                    ByVal ShutInPressure As Global.System.Nullable(Of Single),  _
                    ByVal ShutInHours As Global.System.Nullable(Of Single),  _
                    ByVal CheckMeterGasProduction As Global.System.Nullable(Of Double),  _
                    ByVal OilStock As Global.System.Nullable(Of Double),  _
                    ByVal WaterStock As Global.System.Nullable(Of Double),  _
                    ByVal CheckOilProduction As Global.System.Nullable(Of Double),  _
                    ByVal CheckWaterProduction As Global.System.Nullable(Of Double),  _
                    ByVal GasPlateSize As Global.System.Nullable(Of Single),  _
                    ByVal GasChartType As String,  _
                    ByVal GasCoefficient As Global.System.Nullable(Of Single),  _
                    ByVal GasCum As Global.System.Nullable(Of Double),  _
                    ByVal GasTemperature As Global.System.Nullable(Of Single),  _
                    ByVal GasDifferential As Global.System.Nullable(Of Single),  _
                    ByVal Reason1 As String,  _
                    ByVal Reason2 As String,  _
                    ByVal Modified As Global.System.Nullable(Of Date),  _
                    ByVal WaterDrawoff As Global.System.Nullable(Of Double),  _
                    ByVal OilAdjustment As Global.System.Nullable(Of Double),  _
                    ByVal OilTransferOn As Global.System.Nullable(Of Double),  _
                    ByVal WaterTransferOn As Global.System.Nullable(Of Double),  _
                    ByVal TestDate As Global.System.Nullable(Of Date),  _
                    ByVal StatusDate As Global.System.Nullable(Of Date),  _
                    ByVal ProcessingStatus As String,  _
                    ByVal ProcessingMessage As String,  _
                    ByVal User As String,  _
                    ByVal CalcGas As Global.System.Nullable(Of Boolean),  _
                    ByVal FuelGas As Global.System.Nullable(Of Single),  _
                    ByVal GasStaticRoots As Global.System.Nullable(Of Single),  _
                    ByVal GasDifferentialRoots As Global.System.Nullable(Of Single),  _
                    ByVal PumpingUnitDowntime As Global.System.Nullable(Of Single),  _
                    ByVal PumpingUnitReason As String,  _
                    ByVal TreatWithLeaseOil As Global.System.Nullable(Of Single),  _
                    ByVal BHP As Global.System.Nullable(Of Single),  _
                    ByVal GasMeter1Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasMeter2Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasMeter3Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasLinePressure2 As Global.System.Nullable(Of Double),  _
                    ByVal GasLinePressure3 As Global.System.Nullable(Of Double),  _
                    ByVal GasDifferential2 As Global.System.Nullable(Of Double),  _
                    ByVal GasDifferential3 As Global.System.Nullable(Of Double),  _
                    ByVal GasInjection As Global.System.Nullable(Of Double),  _
                    ByVal GasFlare As Global.System.Nullable(Of Double),  _
                    ByVal WaterInjection As Global.System.Nullable(Of Double),  _
                    ByVal WaterSupply As Global.System.Nullable(Of Double),  _
                    ByVal DataCollectionTime As Global.System.Nullable(Of Date),  _
                    ByVal GasBuyBack As Global.System.Nullable(Of Double),  _
                    ByVal GasSpotRate As Global.System.Nullable(Of Double),  _
                    ByVal GasScada As Global.System.Nullable(Of Double),  _
                    ByVal GasScadaI As Global.System.Nullable(Of Double),  _
                    ByVal GasScadaLinePressure As Global.System.Nullable(Of Double),  _
                    ByVal JetPumpInjectionRate As Global.System.Nullable(Of Double),  _
                    ByVal JetPumpInjPres As Global.System.Nullable(Of Double),  _
                    ByVal Chlorides As Global.System.Nullable(Of Double),  _
                    ByVal PumpIntakePres As Global.System.Nullable(Of Double),  _
                    ByVal SubPumpFrequency As Global.System.Nullable(Of Double),  _
                    ByVal UpstreamPres As Global.System.Nullable(Of Double),  _
                    ByVal WaterSpecGrav As Global.System.Nullable(Of Double),  _
                    ByVal LWTR As Global.System.Nullable(Of Double),  _
                    ByVal SPM As Global.System.Nullable(Of Double),  _
                    ByVal GLValveDepth As Global.System.Nullable(Of Double),  _
                    ByVal BHPtbg As Global.System.Nullable(Of Double),  _
                    ByVal BHPcsg As Global.System.Nullable(Of Double),  _
                    ByVal FluidLevel As Global.System.Nullable(Of Double),  _
                    ByVal PumpFillage As Global.System.Nullable(Of Double),  _
                    ByVal ChokeCasing As Global.System.Nullable(Of Double)) As Integer
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(_Date,Date)
            If (GasProduction.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(GasProduction.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OilProduction.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(OilProduction.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (WaterProduction.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(WaterProduction.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (HoursProduced.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(HoursProduced.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SalesTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SalesTime.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ChokeSize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ChokeSize.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (TubingPressure.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(TubingPressure.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (CasingPressure.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CasingPressure.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (LinePressure.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(LinePressure.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Comments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Comments,String)
            End If
            If (Source Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Source,String)
            End If
            If (Status Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Status,String)
            End If
            If (TankGauge1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(TankGauge1,String)
            End If
            If (TankGauge2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(TankGauge2,String)
            End If
            If (TankGauge3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(TankGauge3,String)
            End If
            If (TankGauge4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(TankGauge4,String)
            End If
            If (TankGauge5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(TankGauge5,String)
            End If
            If (TankGauge6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(TankGauge6,String)
            End If
            If (TankGauge7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(TankGauge7,String)
            End If
            If (TankGauge8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(TankGauge8,String)
            End If
            If (TankGauge9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(TankGauge9,String)
            End If
            If (TankGauge10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(TankGauge10,String)
            End If
            If (TankGauge11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(TankGauge11,String)
            End If
            If (TankGauge12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(TankGauge12,String)
            End If
            If (OilSales.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(OilSales.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (WaterDisposition.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(WaterDisposition.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ProducingMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ProducingMethod,String)
            End If
            If (ShutInPressure.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ShutInPressure.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (ShutInHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ShutInHours.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (CheckMeterGasProduction.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(CheckMeterGasProduction.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (OilStock.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(OilStock.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (WaterStock.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(WaterStock.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (CheckOilProduction.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CheckOilProduction.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (CheckWaterProduction.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CheckWaterProduction.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (GasPlateSize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(GasPlateSize.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (GasChartType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(GasChartType,String)
            End If
            If (GasCoefficient.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(GasCoefficient.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (GasCum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(GasCum.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (GasTemperature.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(GasTemperature.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (GasDifferential.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(GasDifferential.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Reason1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Reason1,String)
            End If
            If (Reason2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Reason2,String)
            End If
            If (Modified.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Modified.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (WaterDrawoff.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(WaterDrawoff.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (OilAdjustment.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(OilAdjustment.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (OilTransferOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(OilTransferOn.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (WaterTransferOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(WaterTransferOn.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (TestDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(TestDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (StatusDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(StatusDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ProcessingStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ProcessingStatus,String)
            End If
            If (ProcessingMessage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ProcessingMessage,String)
            End If
            If (User Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(User,String)
            End If
            If (CalcGas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(CalcGas.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (FuelGas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(FuelGas.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (GasStaticRoots.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(GasStaticRoots.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (GasDifferentialRoots.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(GasDifferentialRoots.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (PumpingUnitDowntime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(PumpingUnitDowntime.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (PumpingUnitReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(PumpingUnitReason,String)
            End If
            If (TreatWithLeaseOil.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(TreatWithLeaseOil.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (BHP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(BHP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (GasMeter1Rate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(GasMeter1Rate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (GasMeter2Rate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(GasMeter2Rate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (GasMeter3Rate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(GasMeter3Rate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (GasLinePressure2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(GasLinePressure2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (GasLinePressure3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(GasLinePressure3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (GasDifferential2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(GasDifferential2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (GasDifferential3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(GasDifferential3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (GasInjection.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(GasInjection.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (GasFlare.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(GasFlare.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (WaterInjection.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(WaterInjection.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (WaterSupply.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(WaterSupply.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (DataCollectionTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(DataCollectionTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (GasBuyBack.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(GasBuyBack.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (GasSpotRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(GasSpotRate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (GasScada.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(GasScada.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (GasScadaI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(GasScadaI.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (GasScadaLinePressure.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(GasScadaLinePressure.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (JetPumpInjectionRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(JetPumpInjectionRate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (JetPumpInjPres.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(JetPumpInjPres.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Chlorides.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Chlorides.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (PumpIntakePres.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(PumpIntakePres.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (SubPumpFrequency.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(SubPumpFrequency.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (UpstreamPres.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(UpstreamPres.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (WaterSpecGrav.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(WaterSpecGrav.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (LWTR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(LWTR.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (SPM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(SPM.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (GLValveDepth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(GLValveDepth.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (BHPtbg.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(BHPtbg.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (BHPcsg.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(BHPcsg.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (FluidLevel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(FluidLevel.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (PumpFillage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(PumpFillage.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (ChokeCasing.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(ChokeCasing.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal PropertyNumber As String,  _
                    ByVal _Date As Date,  _
                    ByVal GasProduction As Global.System.Nullable(Of Double),  _
                    ByVal OilProduction As Global.System.Nullable(Of Double),  _
                    ByVal WaterProduction As Global.System.Nullable(Of Double),  _
                    ByVal HoursProduced As Global.System.Nullable(Of Single),  _
                    ByVal SalesTime As Global.System.Nullable(Of Single),  _
                    ByVal ChokeSize As Global.System.Nullable(Of Single),  _
                    ByVal TubingPressure As Global.System.Nullable(Of Single),  _
                    ByVal CasingPressure As Global.System.Nullable(Of Single),  _
                    ByVal LinePressure As Global.System.Nullable(Of Single),  _
                    ByVal Comments As String,  _
                    ByVal Source As String,  _
                    ByVal Status As String,  _
                    ByVal TankGauge1 As String,  _
                    ByVal TankGauge2 As String,  _
                    ByVal TankGauge3 As String,  _
                    ByVal TankGauge4 As String,  _
                    ByVal TankGauge5 As String,  _
                    ByVal TankGauge6 As String,  _
                    ByVal TankGauge7 As String,  _
                    ByVal TankGauge8 As String,  _
                    ByVal TankGauge9 As String,  _
                    ByVal TankGauge10 As String,  _
                    ByVal TankGauge11 As String,  _
                    ByVal TankGauge12 As String,  _
                    ByVal OilSales As Global.System.Nullable(Of Double),  _
                    ByVal WaterDisposition As Global.System.Nullable(Of Double),  _
                    ByVal ProducingMethod As String,  _
                    ByVal ShutInPressure As Global.System.Nullable(Of Single),  _
                    ByVal ShutInHours As Global.System.Nullable(Of Single),  _
                    ByVal CheckMeterGasProduction As Global.System.Nullable(Of Double),  _
                    ByVal OilStock As Global.System.Nullable(Of Double),  _
                    ByVal WaterStock As Global.System.Nullable(Of Double),  _
                    ByVal CheckOilProduction As Global.System.Nullable(Of Double),  _
                    ByVal CheckWaterProduction As Global.System.Nullable(Of Double),  _
                    ByVal GasPlateSize As Global.System.Nullable(Of Single),  _
                    ByVal GasChartType As String,  _
                    ByVal GasCoefficient As Global.System.Nullable(Of Single),  _
                    ByVal GasCum As Global.System.Nullable(Of Double),  _
                    ByVal GasTemperature As Global.System.Nullable(Of Single),  _
                    ByVal GasDifferential As Global.System.Nullable(Of Single),  _
                    ByVal Reason1 As String,  _
                    ByVal Reason2 As String,  _
                    ByVal Modified As Global.System.Nullable(Of Date),  _
                    ByVal WaterDrawoff As Global.System.Nullable(Of Double),  _
                    ByVal OilAdjustment As Global.System.Nullable(Of Double),  _
                    ByVal OilTransferOn As Global.System.Nullable(Of Double),  _
                    ByVal WaterTransferOn As Global.System.Nullable(Of Double),  _
                    ByVal TestDate As Global.System.Nullable(Of Date),  _
                    ByVal StatusDate As Global.System.Nullable(Of Date),  _
                    ByVal ProcessingStatus As String,  _
                    ByVal ProcessingMessage As String,  _
                    ByVal User As String,  _
                    ByVal CalcGas As Global.System.Nullable(Of Boolean),  _
                    ByVal FuelGas As Global.System.Nullable(Of Single),  _
                    ByVal GasStaticRoots As Global.System.Nullable(Of Single),  _
                    ByVal GasDifferentialRoots As Global.System.Nullable(Of Single),  _
                    ByVal PumpingUnitDowntime As Global.System.Nullable(Of Single),  _
                    ByVal PumpingUnitReason As String,  _
                    ByVal TreatWithLeaseOil As Global.System.Nullable(Of Single),  _
                    ByVal BHP As Global.System.Nullable(Of Single),  _
                    ByVal GasMeter1Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasMeter2Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasMeter3Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasLinePressure2 As Global.System.Nullable(Of Double),  _
                    ByVal GasLinePressure3 As Global.System.Nullable(Of Double),  _
                    ByVal GasDifferential2 As Global.System.Nullable(Of Double),  _
                    ByVal GasDifferential3 As Global.System.Nullable(Of Double),  _
                    ByVal GasInjection As Global.System.Nullable(Of Double),  _
                    ByVal GasFlare As Global.System.Nullable(Of Double),  _
                    ByVal WaterInjection As Global.System.Nullable(Of Double),  _
                    ByVal WaterSupply As Global.System.Nullable(Of Double),  _
                    ByVal DataCollectionTime As Global.System.Nullable(Of Date),  _
                    ByVal GasBuyBack As Global.System.Nullable(Of Double),  _
                    ByVal GasSpotRate As Global.System.Nullable(Of Double),  _
                    ByVal GasScada As Global.System.Nullable(Of Double),  _
                    ByVal GasScadaI As Global.System.Nullable(Of Double),  _
                    ByVal GasScadaLinePressure As Global.System.Nullable(Of Double),  _
                    ByVal JetPumpInjectionRate As Global.System.Nullable(Of Double),  _
                    ByVal JetPumpInjPres As Global.System.Nullable(Of Double),  _
                    ByVal Chlorides As Global.System.Nullable(Of Double),  _
                    ByVal PumpIntakePres As Global.System.Nullable(Of Double),  _
                    ByVal SubPumpFrequency As Global.System.Nullable(Of Double),  _
                    ByVal UpstreamPres As Global.System.Nullable(Of Double),  _
                    ByVal WaterSpecGrav As Global.System.Nullable(Of Double),  _
                    ByVal LWTR As Global.System.Nullable(Of Double),  _
                    ByVal SPM As Global.System.Nullable(Of Double),  _
                    ByVal GLValveDepth As Global.System.Nullable(Of Double),  _
                    ByVal BHPtbg As Global.System.Nullable(Of Double),  _
                    ByVal BHPcsg As Global.System.Nullable(Of Double),  _
                    ByVal FluidLevel As Global.System.Nullable(Of Double),  _
                    ByVal PumpFillage As Global.System.Nullable(Of Double),  _
                    ByVal ChokeCasing As Global.System.Nullable(Of Double),  _
                    ByVal Original_PropertyNumber As String,  _
                    ByVal Original_Date As Date) As Integer
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(_Date,Date)
            If (GasProduction.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(GasProduction.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OilProduction.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(OilProduction.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (WaterProduction.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(WaterProduction.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (HoursProduced.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(HoursProduced.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SalesTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SalesTime.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ChokeSize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ChokeSize.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (TubingPressure.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(TubingPressure.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (CasingPressure.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CasingPressure.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (LinePressure.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(LinePressure.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Comments Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Comments,String)
            End If
            If (Source Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Source,String)
            End If
            If (Status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Status,String)
            End If
            If (TankGauge1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TankGauge1,String)
            End If
            If (TankGauge2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(TankGauge2,String)
            End If
            If (TankGauge3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TankGauge3,String)
            End If
            If (TankGauge4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(TankGauge4,String)
            End If
            If (TankGauge5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(TankGauge5,String)
            End If
            If (TankGauge6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(TankGauge6,String)
            End If
            If (TankGauge7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(TankGauge7,String)
            End If
            If (TankGauge8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(TankGauge8,String)
            End If
            If (TankGauge9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(TankGauge9,String)
            End If
            If (TankGauge10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(TankGauge10,String)
            End If
            If (TankGauge11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(TankGauge11,String)
            End If
            If (TankGauge12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(TankGauge12,String)
            End If
            If (OilSales.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(OilSales.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (WaterDisposition.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(WaterDisposition.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ProducingMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(ProducingMethod,String)
            End If
            If (ShutInPressure.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ShutInPressure.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (ShutInHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ShutInHours.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (CheckMeterGasProduction.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(CheckMeterGasProduction.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (OilStock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(OilStock.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (WaterStock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(WaterStock.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (CheckOilProduction.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CheckOilProduction.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (CheckWaterProduction.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CheckWaterProduction.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (GasPlateSize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(GasPlateSize.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (GasChartType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(GasChartType,String)
            End If
            If (GasCoefficient.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(GasCoefficient.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (GasCum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(GasCum.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (GasTemperature.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(GasTemperature.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (GasDifferential.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(GasDifferential.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Reason1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Reason1,String)
            End If
            If (Reason2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Reason2,String)
            End If
            If (Modified.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Modified.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (WaterDrawoff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(WaterDrawoff.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (OilAdjustment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(OilAdjustment.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (OilTransferOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(OilTransferOn.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (WaterTransferOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(WaterTransferOn.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (TestDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(TestDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (StatusDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(StatusDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ProcessingStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(ProcessingStatus,String)
            End If
            If (ProcessingMessage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ProcessingMessage,String)
            End If
            If (User Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(User,String)
            End If
            If (CalcGas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(CalcGas.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (FuelGas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(FuelGas.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (GasStaticRoots.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(GasStaticRoots.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (GasDifferentialRoots.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(GasDifferentialRoots.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (PumpingUnitDowntime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(PumpingUnitDowntime.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (PumpingUnitReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(PumpingUnitReason,String)
            End If
            If (TreatWithLeaseOil.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(TreatWithLeaseOil.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (BHP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(BHP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (GasMeter1Rate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(GasMeter1Rate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (GasMeter2Rate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(GasMeter2Rate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (GasMeter3Rate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(GasMeter3Rate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (GasLinePressure2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(GasLinePressure2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (GasLinePressure3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(GasLinePressure3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (GasDifferential2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(GasDifferential2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (GasDifferential3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(GasDifferential3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (GasInjection.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(GasInjection.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (GasFlare.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(GasFlare.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (WaterInjection.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(WaterInjection.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (WaterSupply.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(WaterSupply.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (DataCollectionTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(DataCollectionTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (GasBuyBack.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(GasBuyBack.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (GasSpotRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(GasSpotRate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (GasScada.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(GasScada.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (GasScadaI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(GasScadaI.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (GasScadaLinePressure.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(GasScadaLinePressure.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (JetPumpInjectionRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(JetPumpInjectionRate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (JetPumpInjPres.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(JetPumpInjPres.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Chlorides.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Chlorides.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (PumpIntakePres.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(PumpIntakePres.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (SubPumpFrequency.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(SubPumpFrequency.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (UpstreamPres.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(UpstreamPres.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (WaterSpecGrav.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(WaterSpecGrav.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (LWTR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(LWTR.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (SPM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(SPM.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (GLValveDepth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(GLValveDepth.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (BHPtbg.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(BHPtbg.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (BHPcsg.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(BHPcsg.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (FluidLevel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(FluidLevel.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (PumpFillage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(PumpFillage.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (ChokeCasing.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(ChokeCasing.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PropertyNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_PropertyNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Date,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal GasProduction As Global.System.Nullable(Of Double),  _
                    ByVal OilProduction As Global.System.Nullable(Of Double),  _
                    ByVal WaterProduction As Global.System.Nullable(Of Double),  _
                    ByVal HoursProduced As Global.System.Nullable(Of Single),  _
                    ByVal SalesTime As Global.System.Nullable(Of Single),  _
                    ByVal ChokeSize As Global.System.Nullable(Of Single),  _
                    ByVal TubingPressure As Global.System.Nullable(Of Single),  _
                    ByVal CasingPressure As Global.System.Nullable(Of Single),  _
                    ByVal LinePressure As Global.System.Nullable(Of Single),  _
                    ByVal Comments As String,  _
                    ByVal Source As String,  _
                    ByVal Status As String,  _
                    ByVal TankGauge1 As String,  _
                    ByVal TankGauge2 As String,  _
                    ByVal TankGauge3 As String,  _
                    ByVal TankGauge4 As String,  _
                    ByVal TankGauge5 As String,  _
                    ByVal TankGauge6 As String,  _
                    ByVal TankGauge7 As String,  _
                    ByVal TankGauge8 As String,  _
                    ByVal TankGauge9 As String,  _
                    ByVal TankGauge10 As String,  _
                    ByVal TankGauge11 As String,  _
                    ByVal TankGauge12 As String,  _
                    ByVal OilSales As Global.System.Nullable(Of Double),  _
                    ByVal WaterDisposition As Global.System.Nullable(Of Double),  _
                    ByVal ProducingMethod As String,  _
                    ByVal ShutInPressure As Global.System.Nullable(Of Single),  _
                    ByVal ShutInHours As Global.System.Nullable(Of Single),  _
                    ByVal CheckMeterGasProduction As Global.System.Nullable(Of Double),  _
                    ByVal OilStock As Global.System.Nullable(Of Double),  _
                    ByVal WaterStock As Global.System.Nullable(Of Double),  _
                    ByVal CheckOilProduction As Global.System.Nullable(Of Double),  _
                    ByVal CheckWaterProduction As Global.System.Nullable(Of Double),  _
                    ByVal GasPlateSize As Global.System.Nullable(Of Single),  _
                    ByVal GasChartType As String,  _
                    ByVal GasCoefficient As Global.System.Nullable(Of Single),  _
                    ByVal GasCum As Global.System.Nullable(Of Double),  _
                    ByVal GasTemperature As Global.System.Nullable(Of Single),  _
                    ByVal GasDifferential As Global.System.Nullable(Of Single),  _
                    ByVal Reason1 As String,  _
                    ByVal Reason2 As String,  _
                    ByVal Modified As Global.System.Nullable(Of Date),  _
                    ByVal WaterDrawoff As Global.System.Nullable(Of Double),  _
                    ByVal OilAdjustment As Global.System.Nullable(Of Double),  _
                    ByVal OilTransferOn As Global.System.Nullable(Of Double),  _
                    ByVal WaterTransferOn As Global.System.Nullable(Of Double),  _
                    ByVal TestDate As Global.System.Nullable(Of Date),  _
                    ByVal StatusDate As Global.System.Nullable(Of Date),  _
                    ByVal ProcessingStatus As String,  _
                    ByVal ProcessingMessage As String,  _
                    ByVal User As String,  _
                    ByVal CalcGas As Global.System.Nullable(Of Boolean),  _
                    ByVal FuelGas As Global.System.Nullable(Of Single),  _
                    ByVal GasStaticRoots As Global.System.Nullable(Of Single),  _
                    ByVal GasDifferentialRoots As Global.System.Nullable(Of Single),  _
                    ByVal PumpingUnitDowntime As Global.System.Nullable(Of Single),  _
                    ByVal PumpingUnitReason As String,  _
                    ByVal TreatWithLeaseOil As Global.System.Nullable(Of Single),  _
                    ByVal BHP As Global.System.Nullable(Of Single),  _
                    ByVal GasMeter1Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasMeter2Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasMeter3Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasLinePressure2 As Global.System.Nullable(Of Double),  _
                    ByVal GasLinePressure3 As Global.System.Nullable(Of Double),  _
                    ByVal GasDifferential2 As Global.System.Nullable(Of Double),  _
                    ByVal GasDifferential3 As Global.System.Nullable(Of Double),  _
                    ByVal GasInjection As Global.System.Nullable(Of Double),  _
                    ByVal GasFlare As Global.System.Nullable(Of Double),  _
                    ByVal WaterInjection As Global.System.Nullable(Of Double),  _
                    ByVal WaterSupply As Global.System.Nullable(Of Double),  _
                    ByVal DataCollectionTime As Global.System.Nullable(Of Date),  _
                    ByVal GasBuyBack As Global.System.Nullable(Of Double),  _
                    ByVal GasSpotRate As Global.System.Nullable(Of Double),  _
                    ByVal GasScada As Global.System.Nullable(Of Double),  _
                    ByVal GasScadaI As Global.System.Nullable(Of Double),  _
                    ByVal GasScadaLinePressure As Global.System.Nullable(Of Double),  _
                    ByVal JetPumpInjectionRate As Global.System.Nullable(Of Double),  _
                    ByVal JetPumpInjPres As Global.System.Nullable(Of Double),  _
                    ByVal Chlorides As Global.System.Nullable(Of Double),  _
                    ByVal PumpIntakePres As Global.System.Nullable(Of Double),  _
                    ByVal SubPumpFrequency As Global.System.Nullable(Of Double),  _
                    ByVal UpstreamPres As Global.System.Nullable(Of Double),  _
                    ByVal WaterSpecGrav As Global.System.Nullable(Of Double),  _
                    ByVal LWTR As Global.System.Nullable(Of Double),  _
                    ByVal SPM As Global.System.Nullable(Of Double),  _
                    ByVal GLValveDepth As Global.System.Nullable(Of Double),  _
                    ByVal BHPtbg As Global.System.Nullable(Of Double),  _
                    ByVal BHPcsg As Global.System.Nullable(Of Double),  _
                    ByVal FluidLevel As Global.System.Nullable(Of Double),  _
                    ByVal PumpFillage As Global.System.Nullable(Of Double),  _
                    ByVal ChokeCasing As Global.System.Nullable(Of Double),  _
                    ByVal Original_PropertyNumber As String,  _
                    ByVal Original_Date As Date) As Integer
            Return Me.Update(Original_PropertyNumber, Original_Date, GasProduction, OilProduction, WaterProduction, HoursProduced, SalesTime, ChokeSize, TubingPressure, CasingPressure, LinePressure, Comments, Source, Status, TankGauge1, TankGauge2, TankGauge3, TankGauge4, TankGauge5, TankGauge6, TankGauge7, TankGauge8, TankGauge9, TankGauge10, TankGauge11, TankGauge12, OilSales, WaterDisposition, ProducingMethod, ShutInPressure, ShutInHours, CheckMeterGasProduction, OilStock, WaterStock, CheckOilProduction, CheckWaterProduction, GasPlateSize, GasChartType, GasCoefficient, GasCum, GasTemperature, GasDifferential, Reason1, Reason2, Modified, WaterDrawoff, OilAdjustment, OilTransferOn, WaterTransferOn, TestDate, StatusDate, ProcessingStatus, ProcessingMessage, User, CalcGas, FuelGas, GasStaticRoots, GasDifferentialRoots, PumpingUnitDowntime, PumpingUnitReason, TreatWithLeaseOil, BHP, GasMeter1Rate, GasMeter2Rate, GasMeter3Rate, GasLinePressure2, GasLinePressure3, GasDifferential2, GasDifferential3, GasInjection, GasFlare, WaterInjection, WaterSupply, DataCollectionTime, GasBuyBack, GasSpotRate, GasScada, GasScadaI, GasScadaLinePressure, JetPumpInjectionRate, JetPumpInjPres, Chlorides, PumpIntakePres, SubPumpFrequency, UpstreamPres, WaterSpecGrav, LWTR, SPM, GLValveDepth, BHPtbg, BHPcsg, FluidLevel, PumpFillage, ChokeCasing, Original_PropertyNumber, Original_Date)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountByPropertyNumberAndDate(ByVal PropertyNumber As String, ByVal _Date As Date) As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(4)
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                command.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            command.Parameters(1).Value = CType(_Date,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
        
        '''<summary>
        '''Implements a search method
        '''</summary>
        '''<remarks>Indicates we return how many rows loaded</remarks>
        Public Function FillByWhere(ByVal dataTable As DSWinPumperPal.DailyDataTable, ByVal WhereClause As String) As Integer
            Dim strWhere As String
            Dim intOrderByPos As Integer
            Dim strSQL As String
            strWhere = ""
            strSQL = Me.CommandCollection(0).CommandText
            Try
                '-- Append specified ISAM WHERE argument
                If WhereClause.Trim.Length > 0 Then
                    '-- Check if ORDER BY clause is part of the select command and remove it and save it for later
                    intOrderByPos = InStr(strSQL, "ORDER BY")
                    If intOrderByPos > 0 Then
                        '-- Append everything before ORDER BY then add where
                        '-- then re-append the ORDER BY clause
                        strWhere = strSQL.Substring(0, intOrderByPos - 1) & " WHERE (" & WhereClause & ")" & strSQL.Substring(intOrderByPos - 1)
                    Else
                        strWhere = strSQL & " WHERE (" & WhereClause & ")"
                    End If
                Else
                    strWhere = strSQL
                End If
                Me.CommandCollection(0).CommandText = strWhere
                Return Me.Fill(dataTable)
            Catch ex As Exception
                '-- Could not select specified records
                Throw ex
            Finally
                '-- Restore original WHERE
                Me.CommandCollection(0).CommandText = strSQL
            End Try
        End Function
    End Class
    
End Namespace
