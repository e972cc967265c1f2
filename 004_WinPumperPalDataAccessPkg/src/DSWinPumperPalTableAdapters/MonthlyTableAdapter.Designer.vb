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
    Public Class MonthlyTableAdapter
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
            tableMapping.DataSetTable = "Monthly"
            tableMapping.ColumnMappings.Add("PropertyNumber", "PropertyNumber")
            tableMapping.ColumnMappings.Add("Month", "Month")
            tableMapping.ColumnMappings.Add("GasProduction", "GasProduction")
            tableMapping.ColumnMappings.Add("OilProduction", "OilProduction")
            tableMapping.ColumnMappings.Add("WaterProduction", "WaterProduction")
            tableMapping.ColumnMappings.Add("DaysProduced", "DaysProduced")
            tableMapping.ColumnMappings.Add("MonthlyComment", "MonthlyComment")
            tableMapping.ColumnMappings.Add("BeginOilStock", "BeginOilStock")
            tableMapping.ColumnMappings.Add("EndingOilStock", "EndingOilStock")
            tableMapping.ColumnMappings.Add("OilSales", "OilSales")
            tableMapping.ColumnMappings.Add("WaterDisposition", "WaterDisposition")
            tableMapping.ColumnMappings.Add("WaterDrawOff", "WaterDrawOff")
            tableMapping.ColumnMappings.Add("OilAdjustment", "OilAdjustment")
            tableMapping.ColumnMappings.Add("OilTransferOn", "OilTransferOn")
            tableMapping.ColumnMappings.Add("PumperComment", "PumperComment")
            tableMapping.ColumnMappings.Add("Modified", "Modified")
            tableMapping.ColumnMappings.Add("User", "User")
            tableMapping.ColumnMappings.Add("FuelGas", "FuelGas")
            tableMapping.ColumnMappings.Add("TreatWithLeaseOil", "TreatWithLeaseOil")
            tableMapping.ColumnMappings.Add("GasMeter1Rate", "GasMeter1Rate")
            tableMapping.ColumnMappings.Add("GasMeter2Rate", "GasMeter2Rate")
            tableMapping.ColumnMappings.Add("GasMeter3Rate", "GasMeter3Rate")
            tableMapping.ColumnMappings.Add("GasInjection", "GasInjection")
            tableMapping.ColumnMappings.Add("GasFlare", "GasFlare")
            tableMapping.ColumnMappings.Add("WaterInjection", "WaterInjection")
            tableMapping.ColumnMappings.Add("WaterSupply", "WaterSupply")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Monthly] WHERE (([PropertyNumber] = @Original_PropertyNumber) AND (["& _ 
                "Month] = @Original_Month))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_Month", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "Month", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Monthly] ([PropertyNumber], [Month], [GasProduction], [OilProduction"& _ 
                "], [WaterProduction], [DaysProduced], [MonthlyComment], [BeginOilStock], [Ending"& _ 
                "OilStock], [OilSales], [WaterDisposition], [WaterDrawOff], [OilAdjustment], [Oil"& _ 
                "TransferOn], [PumperComment], [Modified], [User], [FuelGas], [TreatWithLeaseOil]"& _ 
                ", [GasMeter1Rate], [GasMeter2Rate], [GasMeter3Rate], [GasInjection], [GasFlare],"& _ 
                " [WaterInjection], [WaterSupply]) VALUES (@PropertyNumber, @Month, @GasProduction"& _ 
                ", @OilProduction, @WaterProduction, @DaysProduced, @MonthlyComment, @BeginOilStoc"& _ 
                "k, @EndingOilStock, @OilSales, @WaterDisposition, @WaterDrawOff, @OilAdjustment, "& _ 
                "@OilTransferOn, @PumperComment, @Modified, @User, @FuelGas, @TreatWithLeaseOil, "& _ 
                "@GasMeter1Rate, @GasMeter2Rate, @GasMeter3Rate, @GasInjection, @GasFlare, @Water"& _ 
                "Injection, @WaterSupply)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Month", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "Month", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "GasProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "OilProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "WaterProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DaysProduced", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "DaysProduced", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@MonthlyComment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "MonthlyComment", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@BeginOilStock", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "BeginOilStock", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@EndingOilStock", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "EndingOilStock", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilSales", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "OilSales", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterDisposition", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "WaterDisposition", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterDrawOff", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "WaterDrawOff", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilAdjustment", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "OilAdjustment", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilTransferOn", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "OilTransferOn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumperComment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "PumperComment", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Modified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "Modified", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@User", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "User", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@FuelGas", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "FuelGas", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TreatWithLeaseOil", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "TreatWithLeaseOil", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeter1Rate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "GasMeter1Rate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeter2Rate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "GasMeter2Rate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeter3Rate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "GasMeter3Rate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasInjection", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "GasInjection", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasFlare", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "GasFlare", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterInjection", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "WaterInjection", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterSupply", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "WaterSupply", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Monthly] SET [PropertyNumber] = @PropertyNumber, [Month] = @Month, [GasPro"& _ 
                "duction] = @GasProduction, [OilProduction] = @OilProduction, [WaterProduction] ="& _ 
                " @WaterProduction, [DaysProduced] = @DaysProduced, [MonthlyComment] = @MonthlyCo"& _ 
                "mment, [BeginOilStock] = @BeginOilStock, [EndingOilStock] = @EndingOilStock, [Oi"& _ 
                "lSales] = @OilSales, [WaterDisposition] = @WaterDisposition, [WaterDrawOff] = @W"& _ 
                "aterDrawOff, [OilAdjustment] = @OilAdjustment, [OilTransferOn] = @OilTransferOn,"& _ 
                " [PumperComment] = @PumperComment, [Modified] = @Modified, [User] = @User, [Fuel"& _ 
                "Gas] = @FuelGas, [TreatWithLeaseOil] = @TreatWithLeaseOil, [GasMeter1Rate] = @Ga"& _ 
                "sMeter1Rate, [GasMeter2Rate] = @GasMeter2Rate, [GasMeter3Rate] = @GasMeter3Rate,"& _ 
                " [GasInjection] = @GasInjection, [GasFlare] = @GasFlare, [WaterInjection] = @Wat"& _ 
                "erInjection, [WaterSupply] = @WaterSupply WHERE (([PropertyNumber] = @Original_P"& _ 
                "ropertyNumber) AND ([Month] = @Original_Month))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Month", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "Month", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "GasProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "OilProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterProduction", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "WaterProduction", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DaysProduced", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "DaysProduced", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@MonthlyComment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "MonthlyComment", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@BeginOilStock", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "BeginOilStock", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@EndingOilStock", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "EndingOilStock", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilSales", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "OilSales", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterDisposition", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "WaterDisposition", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterDrawOff", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "WaterDrawOff", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilAdjustment", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "OilAdjustment", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OilTransferOn", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "OilTransferOn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumperComment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "PumperComment", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Modified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "Modified", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@User", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "User", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@FuelGas", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "FuelGas", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TreatWithLeaseOil", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "TreatWithLeaseOil", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeter1Rate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "GasMeter1Rate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeter2Rate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "GasMeter2Rate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeter3Rate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "GasMeter3Rate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasInjection", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "GasInjection", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasFlare", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "GasFlare", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterInjection", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "WaterInjection", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterSupply", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "WaterSupply", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_Month", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0,Byte), CType(0,Byte), "Month", Global.System.Data.DataRowVersion.Original, Nothing))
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
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     PropertyNumber, Month, GasProduction, OilProduction, WaterProduction"& _ 
                ", DaysProduced, MonthlyComment, BeginOilStock, EndingOilStock, OilSales, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      WaterDisposition, WaterDrawOff, OilAdjustment, OilTra"& _ 
                "nsferOn, PumperComment, Modified, [User], FuelGas, TreatWithLeaseOil, GasMeter1R"& _ 
                "ate, GasMeter2Rate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      GasMeter3Rate, GasInjection, GasFlare, W"& _ 
                "aterInjection, WaterSupply"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Monthly"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Pro"& _ 
                "pertyNumber, Month"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DSWinPumperPal.MonthlyDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DSWinPumperPal.MonthlyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DSWinPumperPal.MonthlyDataTable = New DSWinPumperPal.MonthlyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DSWinPumperPal.MonthlyDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DSWinPumperPal) As Integer
            Return Me.Adapter.Update(dataSet, "Monthly")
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
        Public Overloads Overridable Function Delete(ByVal Original_PropertyNumber As String, ByVal Original_Month As Date) As Integer
            If (Original_PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PropertyNumber")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_PropertyNumber,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Month,Date)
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
                    ByVal Month As Date,  _
                    ByVal GasProduction As Global.System.Nullable(Of Double),  _
                    ByVal OilProduction As Global.System.Nullable(Of Double),  _
                    ByVal WaterProduction As Global.System.Nullable(Of Double),  _
                    ByVal DaysProduced As Global.System.Nullable(Of Single),  _
                    ByVal MonthlyComment As String,  _
                    ByVal BeginOilStock As Global.System.Nullable(Of Single),  _
                    ByVal EndingOilStock As Global.System.Nullable(Of Single),  _
                    ByVal OilSales As Global.System.Nullable(Of Double),  _
                    ByVal WaterDisposition As Global.System.Nullable(Of Double),  _
                    ByVal WaterDrawOff As Global.System.Nullable(Of Double),  _
                    ByVal OilAdjustment As Global.System.Nullable(Of Double),  _
                    ByVal OilTransferOn As Global.System.Nullable(Of Double),  _
                    ByVal PumperComment As String,  _
                    ByVal Modified As Global.System.Nullable(Of Date),  _
                    ByVal User As String,  _
                    ByVal FuelGas As Global.System.Nullable(Of Single),  _
                    ByVal TreatWithLeaseOil As Global.System.Nullable(Of Single),  _
                    ByVal GasMeter1Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasMeter2Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasMeter3Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasInjection As Global.System.Nullable(Of Double),  _
                    ByVal GasFlare As Global.System.Nullable(Of Double),  _
                    ByVal WaterInjection As Global.System.Nullable(Of Double),  _
                    ByVal WaterSupply As Global.System.Nullable(Of Double)) As Integer
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Month,Date)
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
            If (DaysProduced.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DaysProduced.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (MonthlyComment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MonthlyComment,String)
            End If
            If (BeginOilStock.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(BeginOilStock.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (EndingOilStock.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(EndingOilStock.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (OilSales.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(OilSales.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (WaterDisposition.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(WaterDisposition.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (WaterDrawOff.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(WaterDrawOff.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (OilAdjustment.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(OilAdjustment.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (OilTransferOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(OilTransferOn.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (PumperComment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(PumperComment,String)
            End If
            If (Modified.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Modified.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (User Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(User,String)
            End If
            If (FuelGas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(FuelGas.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (TreatWithLeaseOil.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(TreatWithLeaseOil.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (GasMeter1Rate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(GasMeter1Rate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (GasMeter2Rate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(GasMeter2Rate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (GasMeter3Rate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(GasMeter3Rate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (GasInjection.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(GasInjection.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (GasFlare.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(GasFlare.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (WaterInjection.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(WaterInjection.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (WaterSupply.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(WaterSupply.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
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
                    ByVal Month As Date,  _
                    ByVal GasProduction As Global.System.Nullable(Of Double),  _
                    ByVal OilProduction As Global.System.Nullable(Of Double),  _
                    ByVal WaterProduction As Global.System.Nullable(Of Double),  _
                    ByVal DaysProduced As Global.System.Nullable(Of Single),  _
                    ByVal MonthlyComment As String,  _
                    ByVal BeginOilStock As Global.System.Nullable(Of Single),  _
                    ByVal EndingOilStock As Global.System.Nullable(Of Single),  _
                    ByVal OilSales As Global.System.Nullable(Of Double),  _
                    ByVal WaterDisposition As Global.System.Nullable(Of Double),  _
                    ByVal WaterDrawOff As Global.System.Nullable(Of Double),  _
                    ByVal OilAdjustment As Global.System.Nullable(Of Double),  _
                    ByVal OilTransferOn As Global.System.Nullable(Of Double),  _
                    ByVal PumperComment As String,  _
                    ByVal Modified As Global.System.Nullable(Of Date),  _
                    ByVal User As String,  _
                    ByVal FuelGas As Global.System.Nullable(Of Single),  _
                    ByVal TreatWithLeaseOil As Global.System.Nullable(Of Single),  _
                    ByVal GasMeter1Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasMeter2Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasMeter3Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasInjection As Global.System.Nullable(Of Double),  _
                    ByVal GasFlare As Global.System.Nullable(Of Double),  _
                    ByVal WaterInjection As Global.System.Nullable(Of Double),  _
                    ByVal WaterSupply As Global.System.Nullable(Of Double),  _
                    ByVal Original_PropertyNumber As String,  _
                    ByVal Original_Month As Date) As Integer
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Month,Date)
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
            If (DaysProduced.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DaysProduced.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (MonthlyComment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MonthlyComment,String)
            End If
            If (BeginOilStock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(BeginOilStock.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (EndingOilStock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(EndingOilStock.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (OilSales.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(OilSales.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (WaterDisposition.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(WaterDisposition.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (WaterDrawOff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(WaterDrawOff.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (OilAdjustment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(OilAdjustment.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (OilTransferOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(OilTransferOn.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (PumperComment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PumperComment,String)
            End If
            If (Modified.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Modified.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (User Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(User,String)
            End If
            If (FuelGas.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(FuelGas.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (TreatWithLeaseOil.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(TreatWithLeaseOil.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (GasMeter1Rate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(GasMeter1Rate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (GasMeter2Rate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(GasMeter2Rate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (GasMeter3Rate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(GasMeter3Rate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (GasInjection.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(GasInjection.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (GasFlare.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(GasFlare.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (WaterInjection.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(WaterInjection.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (WaterSupply.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(WaterSupply.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PropertyNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_PropertyNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Month,Date)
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
                    ByVal DaysProduced As Global.System.Nullable(Of Single),  _
                    ByVal MonthlyComment As String,  _
                    ByVal BeginOilStock As Global.System.Nullable(Of Single),  _
                    ByVal EndingOilStock As Global.System.Nullable(Of Single),  _
                    ByVal OilSales As Global.System.Nullable(Of Double),  _
                    ByVal WaterDisposition As Global.System.Nullable(Of Double),  _
                    ByVal WaterDrawOff As Global.System.Nullable(Of Double),  _
                    ByVal OilAdjustment As Global.System.Nullable(Of Double),  _
                    ByVal OilTransferOn As Global.System.Nullable(Of Double),  _
                    ByVal PumperComment As String,  _
                    ByVal Modified As Global.System.Nullable(Of Date),  _
                    ByVal User As String,  _
                    ByVal FuelGas As Global.System.Nullable(Of Single),  _
                    ByVal TreatWithLeaseOil As Global.System.Nullable(Of Single),  _
                    ByVal GasMeter1Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasMeter2Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasMeter3Rate As Global.System.Nullable(Of Double),  _
                    ByVal GasInjection As Global.System.Nullable(Of Double),  _
                    ByVal GasFlare As Global.System.Nullable(Of Double),  _
                    ByVal WaterInjection As Global.System.Nullable(Of Double),  _
                    ByVal WaterSupply As Global.System.Nullable(Of Double),  _
                    ByVal Original_PropertyNumber As String,  _
                    ByVal Original_Month As Date) As Integer
            Return Me.Update(Original_PropertyNumber, Original_Month, GasProduction, OilProduction, WaterProduction, DaysProduced, MonthlyComment, BeginOilStock, EndingOilStock, OilSales, WaterDisposition, WaterDrawOff, OilAdjustment, OilTransferOn, PumperComment, Modified, User, FuelGas, TreatWithLeaseOil, GasMeter1Rate, GasMeter2Rate, GasMeter3Rate, GasInjection, GasFlare, WaterInjection, WaterSupply, Original_PropertyNumber, Original_Month)
        End Function
        
        Public Function FillByWhere(ByVal dataTable As DSWinPumperPal.MonthlyDataTable, ByVal WhereClause As String) As Integer
            Dim li As Integer
            Dim strSQL As String = ""
            Dim strSaveSQL As String = CommandCollection(0).CommandText
            Try 
                If (WhereClause.Trim.Length > 0) Then
                    li = InStr(strSaveSQL, "ORDER BY")
                    If (li > 0) Then
                        strSQL = (strSaveSQL.Substring(0, (li - 1)) + (" WHERE (" _
                                    + (WhereClause + (")" + strSaveSQL.Substring((li - 1))))))
                    Else
                        strSQL = ((strSaveSQL + " WHERE (") _
                                    + (WhereClause + ")"))
                    End If
                Else
                    strSQL = strSaveSQL
                End If
                CommandCollection(0).CommandText = strSQL
                Return Fill(dataTable)
            Catch ex As Exception
                Throw ex
            Finally
                CommandCollection(0).CommandText = strSaveSQL
            End Try
        End Function
    End Class
    
End Namespace
