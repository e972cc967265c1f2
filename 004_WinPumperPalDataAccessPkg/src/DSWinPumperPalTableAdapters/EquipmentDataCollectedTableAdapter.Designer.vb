Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports System.ComponentModel

Namespace DSWinPumperPalTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class EquipmentDataCollectedTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As SqlCeDataAdapter
        
        Private _connection As SqlCeConnection
        
        Private _transaction As SqlCeTransaction
        
        Private _commandCollection() As SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Connection() As SqlCeConnection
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
                        CType(Me.CommandCollection(i),SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As SqlCeTransaction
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
        Protected ReadOnly Property CommandCollection() As SqlCeCommand()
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
            Me._adapter = New SqlCeDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "EquipmentDataCollected"
            tableMapping.ColumnMappings.Add("PropertyNumber", "PropertyNumber")
            tableMapping.ColumnMappings.Add("Date", "Date")
            tableMapping.ColumnMappings.Add("EquipDatGasMeter", "EquipDatGasMeter")
            tableMapping.ColumnMappings.Add("EquipDatTanks", "EquipDatTanks")
            tableMapping.ColumnMappings.Add("EquipDatWellhead", "EquipDatWellhead")
            tableMapping.ColumnMappings.Add("EquipDatRunTickets", "EquipDatRunTickets")
            tableMapping.ColumnMappings.Add("EquipDatWaterHauls", "EquipDatWaterHauls")
            tableMapping.ColumnMappings.Add("EquipDatCompressor", "EquipDatCompressor")
            tableMapping.ColumnMappings.Add("EquipDatPlunger", "EquipDatPlunger")
            tableMapping.ColumnMappings.Add("EquipDatDehydrator", "EquipDatDehydrator")
            tableMapping.ColumnMappings.Add("EquipDatWellTest", "EquipDatWellTest")
            tableMapping.ColumnMappings.Add("EquipDatStatus", "EquipDatStatus")
            tableMapping.ColumnMappings.Add("EquipDatOther", "EquipDatOther")
            tableMapping.ColumnMappings.Add("Modified", "Modified")
            tableMapping.ColumnMappings.Add("User", "User")
            tableMapping.ColumnMappings.Add("EquipDatGasMeterOrder", "EquipDatGasMeterOrder")
            tableMapping.ColumnMappings.Add("EquipDatTanksOrder", "EquipDatTanksOrder")
            tableMapping.ColumnMappings.Add("EquipDatWellheadOrder", "EquipDatWellheadOrder")
            tableMapping.ColumnMappings.Add("EquipDatRunTicketsOrder", "EquipDatRunTicketsOrder")
            tableMapping.ColumnMappings.Add("EquipDatWaterHaulsOrder", "EquipDatWaterHaulsOrder")
            tableMapping.ColumnMappings.Add("EquipDatCompressorOrder", "EquipDatCompressorOrder")
            tableMapping.ColumnMappings.Add("EquipDatPlungerOrder", "EquipDatPlungerOrder")
            tableMapping.ColumnMappings.Add("EquipDatDehydratorOrder", "EquipDatDehydratorOrder")
            tableMapping.ColumnMappings.Add("EquipDatWellTestOrder", "EquipDatWellTestOrder")
            tableMapping.ColumnMappings.Add("EquipDatStatusOrder", "EquipDatStatusOrder")
            tableMapping.ColumnMappings.Add("EquipDatOtherOrder", "EquipDatOtherOrder")
            tableMapping.ColumnMappings.Add("WelltestOilReq", "WelltestOilReq")
            tableMapping.ColumnMappings.Add("WelltestWaterReq", "WelltestWaterReq")
            tableMapping.ColumnMappings.Add("WelltestGasReq", "WelltestGasReq")
            tableMapping.ColumnMappings.Add("EquipDatWaterMeter", "EquipDatWaterMeter")
            tableMapping.ColumnMappings.Add("EquipDatWaterMeterOrder", "EquipDatWaterMeterOrder")
            tableMapping.ColumnMappings.Add("OilMeterType", "OilMeterType")
            tableMapping.ColumnMappings.Add("ShowLoadWater", "ShowLoadWater")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [EquipmentDataCollected] WHERE (([PropertyNumber] = @Original_Propert"& _ 
                "yNumber) AND ([Date] = @Original_Date))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New SqlCeParameter("@Original_PropertyNumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New SqlCeParameter("@Original_Date", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [EquipmentDataCollected] ([PropertyNumber], [Date], [EquipDatGasMete"& _ 
                "r], [EquipDatTanks], [EquipDatWellhead], [EquipDatRunTickets], [EquipDatWaterHau"& _ 
                "ls], [EquipDatCompressor], [EquipDatPlunger], [EquipDatDehydrator], [EquipDatWel"& _ 
                "lTest], [EquipDatStatus], [EquipDatOther], [Modified], [User], [EquipDatGasMeter"& _ 
                "Order], [EquipDatTanksOrder], [EquipDatWellheadOrder], [EquipDatRunTicketsOrder]"& _ 
                ", [EquipDatWaterHaulsOrder], [EquipDatCompressorOrder], [EquipDatPlungerOrder], "& _ 
                "[EquipDatDehydratorOrder], [EquipDatWellTestOrder], [EquipDatStatusOrder], [Equi"& _ 
                "pDatOtherOrder], [WelltestOilReq], [WelltestWaterReq], [WelltestGasReq], [EquipD"& _ 
                "atWaterMeter], [EquipDatWaterMeterOrder], [OilMeterType], [ShowLoadWater]) VALUE"& _ 
                "S (@PropertyNumber, @Date, @EquipDatGasMeter, @EquipDatTanks, @EquipDatWellhead,"& _ 
                " @EquipDatRunTickets, @EquipDatWaterHauls, @EquipDatCompressor, @EquipDatPlunger"& _ 
                ", @EquipDatDehydrator, @EquipDatWellTest, @EquipDatStatus, @EquipDatOther, @Modi"& _ 
                "fied, @User, @EquipDatGasMeterOrder, @EquipDatTanksOrder, @EquipDatWellheadOrder"& _ 
                ", @EquipDatRunTicketsOrder, @EquipDatWaterHaulsOrder, @EquipDatCompressorOrder, "& _ 
                "@EquipDatPlungerOrder, @EquipDatDehydratorOrder, @EquipDatWellTestOrder, @EquipD"& _ 
                "atStatusOrder, @EquipDatOtherOrder, @WelltestOilReq, @WelltestWaterReq, @Welltes"& _ 
                "tGasReq, @EquipDatWaterMeter, @EquipDatWaterMeterOrder, @OilMeterType, @ShowLoad"& _ 
                "Water)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@PropertyNumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@Date", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatGasMeter", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatGasMeter", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatTanks", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatTanks", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatWellhead", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWellhead", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatRunTickets", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatRunTickets", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatWaterHauls", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWaterHauls", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatCompressor", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatCompressor", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatPlunger", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatPlunger", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatDehydrator", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatDehydrator", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatWellTest", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWellTest", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatStatus", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatStatus", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatOther", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatOther", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@Modified", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Modified", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@User", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "User", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatGasMeterOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatGasMeterOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatTanksOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatTanksOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatWellheadOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWellheadOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatRunTicketsOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatRunTicketsOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatWaterHaulsOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWaterHaulsOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatCompressorOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatCompressorOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatPlungerOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatPlungerOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatDehydratorOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatDehydratorOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatWellTestOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWellTestOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatStatusOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatStatusOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatOtherOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatOtherOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@WelltestOilReq", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WelltestOilReq", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@WelltestWaterReq", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WelltestWaterReq", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@WelltestGasReq", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WelltestGasReq", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatWaterMeter", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWaterMeter", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@EquipDatWaterMeterOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWaterMeterOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@OilMeterType", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OilMeterType", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@ShowLoadWater", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ShowLoadWater", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [EquipmentDataCollected] SET [PropertyNumber] = @PropertyNumber, [Date] = "& _ 
                "@Date, [EquipDatGasMeter] = @EquipDatGasMeter, [EquipDatTanks] = @EquipDatTanks,"& _ 
                " [EquipDatWellhead] = @EquipDatWellhead, [EquipDatRunTickets] = @EquipDatRunTick"& _ 
                "ets, [EquipDatWaterHauls] = @EquipDatWaterHauls, [EquipDatCompressor] = @EquipDa"& _ 
                "tCompressor, [EquipDatPlunger] = @EquipDatPlunger, [EquipDatDehydrator] = @Equip"& _ 
                "DatDehydrator, [EquipDatWellTest] = @EquipDatWellTest, [EquipDatStatus] = @Equip"& _ 
                "DatStatus, [EquipDatOther] = @EquipDatOther, [Modified] = @Modified, [User] = @U"& _ 
                "ser, [EquipDatGasMeterOrder] = @EquipDatGasMeterOrder, [EquipDatTanksOrder] = @E"& _ 
                "quipDatTanksOrder, [EquipDatWellheadOrder] = @EquipDatWellheadOrder, [EquipDatRu"& _ 
                "nTicketsOrder] = @EquipDatRunTicketsOrder, [EquipDatWaterHaulsOrder] = @EquipDat"& _ 
                "WaterHaulsOrder, [EquipDatCompressorOrder] = @EquipDatCompressorOrder, [EquipDat"& _ 
                "PlungerOrder] = @EquipDatPlungerOrder, [EquipDatDehydratorOrder] = @EquipDatDehy"& _ 
                "dratorOrder, [EquipDatWellTestOrder] = @EquipDatWellTestOrder, [EquipDatStatusOr"& _ 
                "der] = @EquipDatStatusOrder, [EquipDatOtherOrder] = @EquipDatOtherOrder, [Welltes"& _ 
                "tOilReq] = @WelltestOilReq, [WelltestWaterReq] = @WelltestWaterReq, [WelltestGas"& _ 
                "Req] = @WelltestGasReq, [EquipDatWaterMeter] = @EquipDatWaterMeter, [EquipDatWate"& _ 
                "rMeterOrder] = @EquipDatWaterMeterOrder, [OilMeterType] = @OilMeterType, [ShowLoa"& _ 
                "dWater] = @ShowLoadWater WHERE (([PropertyNumber] = @Original_PropertyNumber) AN"& _ 
                "D ([Date] = @Original_Date))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@PropertyNumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@Date", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatGasMeter", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatGasMeter", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatTanks", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatTanks", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatWellhead", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWellhead", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatRunTickets", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatRunTickets", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatWaterHauls", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWaterHauls", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatCompressor", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatCompressor", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatPlunger", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatPlunger", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatDehydrator", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatDehydrator", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatWellTest", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWellTest", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatStatus", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatStatus", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatOther", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatOther", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@Modified", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Modified", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@User", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "User", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatGasMeterOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatGasMeterOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatTanksOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatTanksOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatWellheadOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWellheadOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatRunTicketsOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatRunTicketsOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatWaterHaulsOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWaterHaulsOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatCompressorOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatCompressorOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatPlungerOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatPlungerOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatDehydratorOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatDehydratorOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatWellTestOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWellTestOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatStatusOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatStatusOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatOtherOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatOtherOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@WelltestOilReq", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WelltestOilReq", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@WelltestWaterReq", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WelltestWaterReq", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@WelltestGasReq", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WelltestGasReq", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatWaterMeter", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWaterMeter", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@EquipDatWaterMeterOrder", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "EquipDatWaterMeterOrder", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@OilMeterType", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OilMeterType", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@ShowLoadWater", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ShowLoadWater", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@Original_PropertyNumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@Original_Date", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.WinPumperPalConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqlCeCommand(2) {}
            Me._commandCollection(0) = New SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT PropertyNumber, Date, EquipDatGasMeter, EquipDatTanks, EquipDatWellhead, E"& _ 
                "quipDatRunTickets, EquipDatWaterHauls, EquipDatCompressor, EquipDatPlunger, Equi"& _ 
                "pDatDehydrator, EquipDatWellTest, EquipDatStatus, EquipDatOther, Modified, [User"& _ 
                "], EquipDatGasMeterOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             EquipDatTanksOrder, EquipDatW"& _ 
                "ellheadOrder, EquipDatRunTicketsOrder, EquipDatWaterHaulsOrder, EquipDatCompress"& _ 
                "orOrder, EquipDatPlungerOrder, EquipDatDehydratorOrder, EquipDatWellTestOrder, E"& _ 
                "quipDatStatusOrder, EquipDatOtherOrder, WelltestOilReq, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             WelltestWaterRe"& _ 
                "q, WelltestGasReq, EquipDatWaterMeter, EquipDatWaterMeterOrder, OilMeterType, Sh"& _ 
                "owLoadWater"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   EquipmentDataCollected"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Date, EquipDatCompressor, EquipDatCompressorOrder, EquipDatDehydrator, Equ"& _ 
                "ipDatDehydratorOrder, EquipDatGasMeter, EquipDatGasMeterOrder, EquipDatOther, Eq"& _ 
                "uipDatOtherOrder, EquipDatPlunger, EquipDatPlungerOrder, EquipDatRunTickets, Equ"& _ 
                "ipDatRunTicketsOrder, EquipDatStatus, EquipDatStatusOrder, EquipDatTanks, EquipD"& _ 
                "atTanksOrder, EquipDatWaterHauls, EquipDatWaterHaulsOrder, EquipDatWaterMeter, E"& _ 
                "quipDatWaterMeterOrder, EquipDatWellTest, EquipDatWellTestOrder, EquipDatWellhea"& _ 
                "d, EquipDatWellheadOrder, Modified, OilMeterType, PropertyNumber, ShowLoadWater,"& _ 
                " [User], WelltestGasReq, WelltestOilReq, WelltestWaterReq FROM EquipmentDataColl"& _ 
                "ected WHERE (PropertyNumber = @PropertyNumber) AND (Date = @Date)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New SqlCeParameter("@PropertyNumber", System.Data.SqlDbType.NVarChar, 15, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New SqlCeParameter("@Date", System.Data.SqlDbType.DateTime, 8, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2) = New SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Date, EquipDatCompressor, EquipDatCompressorOrder, EquipDatDehydrator, Equ"& _ 
                "ipDatDehydratorOrder, EquipDatGasMeter, EquipDatGasMeterOrder, EquipDatOther, Eq"& _ 
                "uipDatOtherOrder, EquipDatPlunger, EquipDatPlungerOrder, EquipDatRunTickets, Equ"& _ 
                "ipDatRunTicketsOrder, EquipDatStatus, EquipDatStatusOrder, EquipDatTanks, EquipD"& _ 
                "atTanksOrder, EquipDatWaterHauls, EquipDatWaterHaulsOrder, EquipDatWaterMeter, E"& _ 
                "quipDatWaterMeterOrder, EquipDatWellTest, EquipDatWellTestOrder, EquipDatWellhea"& _ 
                "d, EquipDatWellheadOrder, Modified, OilMeterType, PropertyNumber, ShowLoadWater,"& _ 
                " [User], WelltestGasReq, WelltestOilReq, WelltestWaterReq FROM EquipmentDataColl"& _ 
                "ected WHERE (PropertyNumber = @PropertyNumber) AND (Date <= @Date) ORDER BY Date"& _ 
                " DESC"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New SqlCeParameter("@PropertyNumber", System.Data.SqlDbType.NVarChar, 15, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New SqlCeParameter("@Date", System.Data.SqlDbType.DateTime, 8, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DSWinPumperPal.EquipmentDataCollectedDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DSWinPumperPal.EquipmentDataCollectedDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DSWinPumperPal.EquipmentDataCollectedDataTable = New DSWinPumperPal.EquipmentDataCollectedDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByID(ByVal dataTable As DSWinPumperPal.EquipmentDataCollectedDataTable, ByVal PropertyNumber As String, ByVal _Date As Date) As Integer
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
        Public Overloads Overridable Function GetDataByID(ByVal PropertyNumber As String, ByVal _Date As Date) As DSWinPumperPal.EquipmentDataCollectedDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_Date,Date)
            Dim dataTable As DSWinPumperPal.EquipmentDataCollectedDataTable = New DSWinPumperPal.EquipmentDataCollectedDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillLastByID(ByVal dataTable As DSWinPumperPal.EquipmentDataCollectedDataTable, ByVal PropertyNumber As String, ByVal _Date As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
        Public Overloads Overridable Function GetDataLastByID(ByVal PropertyNumber As String, ByVal _Date As Date) As DSWinPumperPal.EquipmentDataCollectedDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_Date,Date)
            Dim dataTable As DSWinPumperPal.EquipmentDataCollectedDataTable = New DSWinPumperPal.EquipmentDataCollectedDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DSWinPumperPal.EquipmentDataCollectedDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DSWinPumperPal) As Integer
            Return Me.Adapter.Update(dataSet, "EquipmentDataCollected")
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
                    ByVal EquipDatGasMeter As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatTanks As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWellhead As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatRunTickets As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWaterHauls As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatCompressor As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatPlunger As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatDehydrator As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWellTest As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatStatus As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatOther As Global.System.Nullable(Of Boolean),  _
                    ByVal Modified As Global.System.Nullable(Of Date),  _
                    ByVal User As String,  _
                    ByVal EquipDatGasMeterOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatTanksOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatWellheadOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatRunTicketsOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatWaterHaulsOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatCompressorOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatPlungerOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatDehydratorOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatWellTestOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatStatusOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatOtherOrder As Global.System.Nullable(Of Integer),  _
                    ByVal WelltestOilReq As Global.System.Nullable(Of Boolean),  _
                    ByVal WelltestWaterReq As Global.System.Nullable(Of Boolean),  _
                    ByVal WelltestGasReq As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWaterMeter As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWaterMeterOrder As Global.System.Nullable(Of Integer),  _
                    ByVal OilMeterType As String,  _
                    ByVal ShowLoadWater As Global.System.Nullable(Of Boolean)) As Integer
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(_Date,Date)
            If (EquipDatGasMeter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(EquipDatGasMeter.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (EquipDatTanks.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(EquipDatTanks.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWellhead.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(EquipDatWellhead.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (EquipDatRunTickets.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(EquipDatRunTickets.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWaterHauls.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(EquipDatWaterHauls.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (EquipDatCompressor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(EquipDatCompressor.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (EquipDatPlunger.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(EquipDatPlunger.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (EquipDatDehydrator.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(EquipDatDehydrator.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWellTest.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(EquipDatWellTest.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (EquipDatStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(EquipDatStatus.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (EquipDatOther.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(EquipDatOther.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Modified.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Modified.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (User Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(User,String)
            End If
            If (EquipDatGasMeterOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(EquipDatGasMeterOrder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (EquipDatTanksOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(EquipDatTanksOrder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWellheadOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(EquipDatWellheadOrder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (EquipDatRunTicketsOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(EquipDatRunTicketsOrder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWaterHaulsOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(EquipDatWaterHaulsOrder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (EquipDatCompressorOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(EquipDatCompressorOrder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (EquipDatPlungerOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(EquipDatPlungerOrder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (EquipDatDehydratorOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(EquipDatDehydratorOrder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWellTestOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(EquipDatWellTestOrder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (EquipDatStatusOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(EquipDatStatusOrder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (EquipDatOtherOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(EquipDatOtherOrder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (WelltestOilReq.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(WelltestOilReq.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (WelltestWaterReq.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(WelltestWaterReq.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (WelltestGasReq.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(WelltestGasReq.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWaterMeter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(EquipDatWaterMeter.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWaterMeterOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(EquipDatWaterMeterOrder.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (OilMeterType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(OilMeterType,String)
            End If
            If (ShowLoadWater.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ShowLoadWater.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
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
                    ByVal EquipDatGasMeter As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatTanks As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWellhead As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatRunTickets As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWaterHauls As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatCompressor As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatPlunger As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatDehydrator As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWellTest As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatStatus As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatOther As Global.System.Nullable(Of Boolean),  _
                    ByVal Modified As Global.System.Nullable(Of Date),  _
                    ByVal User As String,  _
                    ByVal EquipDatGasMeterOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatTanksOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatWellheadOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatRunTicketsOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatWaterHaulsOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatCompressorOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatPlungerOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatDehydratorOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatWellTestOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatStatusOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatOtherOrder As Global.System.Nullable(Of Integer),  _
                    ByVal WelltestOilReq As Global.System.Nullable(Of Boolean),  _
                    ByVal WelltestWaterReq As Global.System.Nullable(Of Boolean),  _
                    ByVal WelltestGasReq As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWaterMeter As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWaterMeterOrder As Global.System.Nullable(Of Integer),  _
                    ByVal OilMeterType As String,  _
                    ByVal ShowLoadWater As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PropertyNumber As String,  _
                    ByVal Original_Date As Date) As Integer
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(_Date,Date)
            If (EquipDatGasMeter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(EquipDatGasMeter.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (EquipDatTanks.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(EquipDatTanks.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWellhead.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(EquipDatWellhead.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (EquipDatRunTickets.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(EquipDatRunTickets.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWaterHauls.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(EquipDatWaterHauls.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (EquipDatCompressor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(EquipDatCompressor.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (EquipDatPlunger.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(EquipDatPlunger.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (EquipDatDehydrator.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(EquipDatDehydrator.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWellTest.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(EquipDatWellTest.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (EquipDatStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(EquipDatStatus.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (EquipDatOther.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(EquipDatOther.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Modified.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Modified.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (User Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(User,String)
            End If
            If (EquipDatGasMeterOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(EquipDatGasMeterOrder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (EquipDatTanksOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(EquipDatTanksOrder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWellheadOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(EquipDatWellheadOrder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (EquipDatRunTicketsOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(EquipDatRunTicketsOrder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWaterHaulsOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(EquipDatWaterHaulsOrder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (EquipDatCompressorOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(EquipDatCompressorOrder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (EquipDatPlungerOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(EquipDatPlungerOrder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (EquipDatDehydratorOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(EquipDatDehydratorOrder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWellTestOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(EquipDatWellTestOrder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (EquipDatStatusOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(EquipDatStatusOrder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (EquipDatOtherOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(EquipDatOtherOrder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (WelltestOilReq.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(WelltestOilReq.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (WelltestWaterReq.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(WelltestWaterReq.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (WelltestGasReq.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(WelltestGasReq.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWaterMeter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(EquipDatWaterMeter.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (EquipDatWaterMeterOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(EquipDatWaterMeterOrder.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (OilMeterType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(OilMeterType,String)
            End If
            If (ShowLoadWater.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ShowLoadWater.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PropertyNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_PropertyNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Date,Date)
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
                    ByVal EquipDatGasMeter As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatTanks As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWellhead As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatRunTickets As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWaterHauls As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatCompressor As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatPlunger As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatDehydrator As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWellTest As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatStatus As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatOther As Global.System.Nullable(Of Boolean),  _
                    ByVal Modified As Global.System.Nullable(Of Date),  _
                    ByVal User As String,  _
                    ByVal EquipDatGasMeterOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatTanksOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatWellheadOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatRunTicketsOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatWaterHaulsOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatCompressorOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatPlungerOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatDehydratorOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatWellTestOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatStatusOrder As Global.System.Nullable(Of Integer),  _
                    ByVal EquipDatOtherOrder As Global.System.Nullable(Of Integer),  _
                    ByVal WelltestOilReq As Global.System.Nullable(Of Boolean),  _
                    ByVal WelltestWaterReq As Global.System.Nullable(Of Boolean),  _
                    ByVal WelltestGasReq As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWaterMeter As Global.System.Nullable(Of Boolean),  _
                    ByVal EquipDatWaterMeterOrder As Global.System.Nullable(Of Integer),  _
                    ByVal OilMeterType As String,  _
                    ByVal ShowLoadWater As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PropertyNumber As String,  _
                    ByVal Original_Date As Date) As Integer
            Return Me.Update(Original_PropertyNumber, Original_Date, EquipDatGasMeter, EquipDatTanks, EquipDatWellhead, EquipDatRunTickets, EquipDatWaterHauls, EquipDatCompressor, EquipDatPlunger, EquipDatDehydrator, EquipDatWellTest, EquipDatStatus, EquipDatOther, Modified, User, EquipDatGasMeterOrder, EquipDatTanksOrder, EquipDatWellheadOrder, EquipDatRunTicketsOrder, EquipDatWaterHaulsOrder, EquipDatCompressorOrder, EquipDatPlungerOrder, EquipDatDehydratorOrder, EquipDatWellTestOrder, EquipDatStatusOrder, EquipDatOtherOrder, WelltestOilReq, WelltestWaterReq, WelltestGasReq, EquipDatWaterMeter, EquipDatWaterMeterOrder, OilMeterType, ShowLoadWater, Original_PropertyNumber, Original_Date)
        End Function
        
        Public Function FillByWhere(ByVal dataTable As DSWinPumperPal.EquipmentDataCollectedDataTable, ByVal WhereClause As String) As Integer
            Dim strSQLWhere As String = ""
            Dim fillOk As Integer
            Dim strOriginalCommandText As String
            strOriginalCommandText = Me.CommandCollection(0).CommandText
            Try 
                If (WhereClause.Trim.Length > 0) Then
                    fillOk = InStr(strOriginalCommandText, "ORDER BY")
                    If (fillOk > 0) Then
                        strSQLWhere = (strOriginalCommandText.Substring(0, (fillOk - 1)) _
                                    + (" WHERE (" _
                                    + (WhereClause + ")"))) + strOriginalCommandText.Substring((fillOk - 1))
                    Else
                        strSQLWhere = ((strOriginalCommandText + " WHERE (") _
                                    + (WhereClause + ")"))
                    End If
                Else
                    strSQLWhere = strOriginalCommandText
                End If
                Me.CommandCollection(0).CommandText = strSQLWhere
                Return Me.Fill(dataTable)
            Catch Excp As Exception
                Throw Excp
            Finally
                Me.CommandCollection(0).CommandText = strOriginalCommandText
            End Try
        End Function
    End Class
    
End Namespace
