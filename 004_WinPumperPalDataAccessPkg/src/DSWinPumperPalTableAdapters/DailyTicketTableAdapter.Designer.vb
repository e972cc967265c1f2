Option Strict Off
Option Explicit On

Namespace DSWinPumperPalTableAdapters
    
	'''<summary>
	'''Represents the connection and commands used to retrieve and save data.
	'''</summary>
	<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true)>  _
	Public Class DailyTicketTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter

        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection

        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction

        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlServerCe.SqlCeConnection)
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
                        CType(Me.CommandCollection(i), Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As Global.System.Data.SqlServerCe.SqlCeTransaction)
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DailyTicket"
            tableMapping.ColumnMappings.Add("PropertyNumber", "PropertyNumber")
            tableMapping.ColumnMappings.Add("Date", "Date")
            tableMapping.ColumnMappings.Add("TankNumber", "TankNumber")
            tableMapping.ColumnMappings.Add("TicketNumber", "TicketNumber")
            tableMapping.ColumnMappings.Add("DispositionCode", "DispositionCode")
            tableMapping.ColumnMappings.Add("TicketType", "TicketType")
            tableMapping.ColumnMappings.Add("OpenGauge", "OpenGauge")
            tableMapping.ColumnMappings.Add("CloseGauge", "CloseGauge")
            tableMapping.ColumnMappings.Add("Bbls", "Bbls")
            tableMapping.ColumnMappings.Add("TicketDate", "TicketDate")
            tableMapping.ColumnMappings.Add("TicketTime", "TicketTime")
            tableMapping.ColumnMappings.Add("Bsaw", "Bsaw")
            tableMapping.ColumnMappings.Add("ObsGravity", "ObsGravity")
            tableMapping.ColumnMappings.Add("ObsTemperature", "ObsTemperature")
            tableMapping.ColumnMappings.Add("OpenTemperature", "OpenTemperature")
            tableMapping.ColumnMappings.Add("CloseTemperature", "CloseTemperature")
            tableMapping.ColumnMappings.Add("MtrReading", "MtrReading")
            tableMapping.ColumnMappings.Add("MtrFactor", "MtrFactor")
            tableMapping.ColumnMappings.Add("Modified", "Modified")
            tableMapping.ColumnMappings.Add("User", "User")
            tableMapping.ColumnMappings.Add("TicketComments", "TicketComments")
            tableMapping.ColumnMappings.Add("UseOdometer", "UseOdometer")
            tableMapping.ColumnMappings.Add("SealOn", "SealOn")
            tableMapping.ColumnMappings.Add("SealOff", "SealOff")
            tableMapping.ColumnMappings.Add("TransporterNumber", "TransporterNumber")
            tableMapping.ColumnMappings.Add("OpenReading", "OpenReading")
            tableMapping.ColumnMappings.Add("CloseReading", "CloseReading")
            tableMapping.ColumnMappings.Add("TicketMtrFactor", "TicketMtrFactor")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [DailyTicket] WHERE (([PropertyNumber] = @Original_PropertyNumber) AN" & _
                "D ([Date] = @Original_Date) AND ([TankNumber] = @Original_TankNumber) AND ([Tick" & _
                "etNumber] = @Original_TicketNumber) AND ([DispositionCode] = @Original_Dispositio" & _
                "nCode))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Date", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_TankNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TankNumber", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_TicketNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketNumber", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_DispositionCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "DispositionCode", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [DailyTicket] ([PropertyNumber], [Date], [TankNumber], [TicketNumber]" & _
                ", [DispositionCode], [TicketType], [OpenGauge], [CloseGauge], [Bbls], [TicketDate" & _
                "], [TicketTime], [Bsaw], [ObsGravity], [ObsTemperature], [OpenTemperature], [Clo" & _
                "seTemperature], [MtrReading], [MtrFactor], [Modified], [User], [TicketComments]," & _
                " [UseOdometer], [SealOn], [SealOff], [TransporterNumber], [OpenReading], [CloseR" & _
                "eading], [TicketMtrFactor]) VALUES (@PropertyNumber, @Date, @TankNumber, @Ticket" & _
                "Number, @DispositionCode, @TicketType, @OpenGauge, @CloseGauge, @Bbls, @TicketDa" & _
                "te, @TicketTime, @Bsaw, @ObsGravity, @ObsTemperature, @OpenTemperature, @CloseTe" & _
                "mperature, @MtrReading, @MtrFactor, @Modified, @User, @TicketComments, @UseOdome" & _
                "ter, @SealOn, @SealOff, @TransporterNumber, @OpenReading, @CloseReading, @Ticket" & _
                "MtrFactor)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TankNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TicketNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DispositionCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "DispositionCode", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TicketType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketType", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OpenGauge", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "OpenGauge", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CloseGauge", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "CloseGauge", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Bbls", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Bbls", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TicketDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TicketTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketTime", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Bsaw", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Bsaw", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ObsGravity", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "ObsGravity", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ObsTemperature", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "ObsTemperature", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OpenTemperature", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "OpenTemperature", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CloseTemperature", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "CloseTemperature", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@MtrReading", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "MtrReading", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@MtrFactor", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "MtrFactor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Modified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Modified", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@User", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "User", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TicketComments", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketComments", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@UseOdometer", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "UseOdometer", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SealOn", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "SealOn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SealOff", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "SealOff", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TransporterNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TransporterNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OpenReading", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "OpenReading", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CloseReading", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "CloseReading", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TicketMtrFactor", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketMtrFactor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [DailyTicket] SET [PropertyNumber] = @PropertyNumber, [Date] = @Date, [Tank" & _
                "Number] = @TankNumber, [TicketNumber] = @TicketNumber, [DispositionCode] = @Disp" & _
                "ositionCode, [TicketType] = @TicketType, [OpenGauge] = @OpenGauge, [CloseGauge] " & _
                "= @CloseGauge, [Bbls] = @Bbls, [TicketDate] = @TicketDate, [TicketTime] = @Ticket" & _
                "Time, [Bsaw] = @Bsaw, [ObsGravity] = @ObsGravity, [ObsTemperature] = @ObsTemperat" & _
                "ure, [OpenTemperature] = @OpenTemperature, [CloseTemperature] = @CloseTemperature" & _
                ", [MtrReading] = @MtrReading, [MtrFactor] = @MtrFactor, [Modified] = @Modified, [" & _
                "User] = @User, [TicketComments] = @TicketComments, [UseOdometer] = @UseOdometer," & _
                " [SealOn] = @SealOn, [SealOff] = @SealOff, [TransporterNumber] = @TransporterNum" & _
                "ber, [OpenReading] = @OpenReading, [CloseReading] = @CloseReading, [TicketMtrFac" & _
                "tor] = @TicketMtrFactor WHERE (([PropertyNumber] = @Original_PropertyNumber) AND" & _
                " ([Date] = @Original_Date) AND ([TankNumber] = @Original_TankNumber) AND ([Ticket" & _
                "Number] = @Original_TicketNumber) AND ([DispositionCode] = @Original_DispositionC" & _
                "ode))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TankNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TankNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TicketNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DispositionCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "DispositionCode", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TicketType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketType", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OpenGauge", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "OpenGauge", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CloseGauge", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "CloseGauge", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Bbls", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Bbls", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TicketDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TicketTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketTime", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Bsaw", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Bsaw", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ObsGravity", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "ObsGravity", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ObsTemperature", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "ObsTemperature", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OpenTemperature", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "OpenTemperature", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CloseTemperature", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "CloseTemperature", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@MtrReading", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "MtrReading", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@MtrFactor", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "MtrFactor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Modified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Modified", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@User", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "User", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TicketComments", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketComments", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@UseOdometer", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "UseOdometer", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SealOn", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "SealOn", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SealOff", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "SealOff", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TransporterNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TransporterNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OpenReading", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "OpenReading", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CloseReading", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "CloseReading", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TicketMtrFactor", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketMtrFactor", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "Date", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_TankNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TankNumber", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_TicketNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "TicketNumber", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_DispositionCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, True, CType(0, Byte), CType(0, Byte), "DispositionCode", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.WinPumperPalConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT PropertyNumber, Date, TankNumber, TicketNumber, DispositionCode, TicketTyp" & _
                "e, OpenGauge, CloseGauge, Bbls, TicketDate, TicketTime, Bsaw, ObsGravity, " & vbCrLf & _
                "               ObsTemperature, OpenTemperature, CloseTemperature, MtrReading, MtrFac" & _
                "tor, Modified, [User], TicketComments, UseOdometer, SealOn, SealOff, " & vbCrLf & _
                "               TransporterNumber, OpenReading, CloseReading, TicketMtrFactor" & vbCrLf & "FROM  DailyTi" & _
                "cket" & vbCrLf & "ORDER BY PropertyNumber, Date"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As DSWinPumperPal.DailyTicketDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As DSWinPumperPal.DailyTicketDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DSWinPumperPal.DailyTicketDataTable = New DSWinPumperPal.DailyTicketDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As DSWinPumperPal.DailyTicketDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As DSWinPumperPal) As Integer
            Return Me.Adapter.Update(dataSet, "DailyTicket")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete(ByVal Original_PropertyNumber As String, ByVal Original_Date As Date, ByVal Original_TankNumber As Integer, ByVal Original_TicketNumber As String, ByVal Original_DispositionCode As String) As Integer
            If (Original_PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PropertyNumber")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_PropertyNumber, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Date, Date)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_TankNumber, Integer)
            If (Original_TicketNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TicketNumber")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_TicketNumber, String)
            End If
            If (Original_DispositionCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DispositionCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_DispositionCode, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal PropertyNumber As String, ByVal _Date As Date, ByVal TankNumber As Integer, ByVal TicketNumber As String, ByVal DispositionCode As String, ByVal TicketType As String, ByVal OpenGauge As String, ByVal CloseGauge As String, ByVal Bbls As Global.System.Nullable(Of Double), ByVal TicketDate As Date, ByVal TicketTime As Global.System.Nullable(Of Date), ByVal Bsaw As Global.System.Nullable(Of Single), ByVal ObsGravity As Global.System.Nullable(Of Single), ByVal ObsTemperature As Global.System.Nullable(Of Single), ByVal OpenTemperature As Global.System.Nullable(Of Single), ByVal CloseTemperature As Global.System.Nullable(Of Single), ByVal MtrReading As Global.System.Nullable(Of Double), ByVal MtrFactor As Global.System.Nullable(Of Single), ByVal Modified As Global.System.Nullable(Of Date), ByVal User As String, ByVal TicketComments As String, ByVal UseOdometer As Global.System.Nullable(Of Boolean), ByVal SealOn As String, ByVal SealOff As String, ByVal TransporterNumber As String, ByVal OpenReading As Global.System.Nullable(Of Single), ByVal CloseReading As Global.System.Nullable(Of Single), ByVal TicketMtrFactor As Global.System.Nullable(Of Single)) As Integer
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PropertyNumber, String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(_Date, Date)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(TankNumber, Integer)
            If (TicketNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TicketNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TicketNumber, String)
            End If
            If (DispositionCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DispositionCode")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DispositionCode, String)
            End If
            If (TicketType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TicketType")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(TicketType, String)
            End If
            If (OpenGauge Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(OpenGauge, String)
            End If
            If (CloseGauge Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CloseGauge, String)
            End If
            If (Bbls.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Bbls.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(TicketDate, Date)
            If (TicketTime.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(TicketTime.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Bsaw.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Bsaw.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ObsGravity.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ObsGravity.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ObsTemperature.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ObsTemperature.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (OpenTemperature.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(OpenTemperature.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (CloseTemperature.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CloseTemperature.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MtrReading.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MtrReading.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MtrFactor.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MtrFactor.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Modified.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Modified.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (User Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(User, String)
            End If
            If (TicketComments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(TicketComments, String)
            End If
            If (UseOdometer.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(UseOdometer.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (SealOn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SealOn, String)
            End If
            If (SealOff Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(SealOff, String)
            End If
            If (TransporterNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(TransporterNumber, String)
            End If
            If (OpenReading.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(OpenReading.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (CloseReading.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(CloseReading.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TicketMtrFactor.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(TicketMtrFactor.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal PropertyNumber As String, ByVal _Date As Date, ByVal TankNumber As Integer, ByVal TicketNumber As String, ByVal DispositionCode As String, ByVal TicketType As String, ByVal OpenGauge As String, ByVal CloseGauge As String, ByVal Bbls As Global.System.Nullable(Of Double), ByVal TicketDate As Date, ByVal TicketTime As Global.System.Nullable(Of Date), ByVal Bsaw As Global.System.Nullable(Of Single), ByVal ObsGravity As Global.System.Nullable(Of Single), ByVal ObsTemperature As Global.System.Nullable(Of Single), ByVal OpenTemperature As Global.System.Nullable(Of Single), ByVal CloseTemperature As Global.System.Nullable(Of Single), ByVal MtrReading As Global.System.Nullable(Of Double), ByVal MtrFactor As Global.System.Nullable(Of Single), ByVal Modified As Global.System.Nullable(Of Date), ByVal User As String, ByVal TicketComments As String, ByVal UseOdometer As Global.System.Nullable(Of Boolean), ByVal SealOn As String, ByVal SealOff As String, ByVal TransporterNumber As String, ByVal OpenReading As Global.System.Nullable(Of Single), ByVal CloseReading As Global.System.Nullable(Of Single), ByVal TicketMtrFactor As Global.System.Nullable(Of Single), ByVal Original_PropertyNumber As String, ByVal Original_Date As Date, ByVal Original_TankNumber As Integer, ByVal Original_TicketNumber As String, ByVal Original_DispositionCode As String) As Integer
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PropertyNumber, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(_Date, Date)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TankNumber, Integer)
            If (TicketNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TicketNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TicketNumber, String)
            End If
            If (DispositionCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DispositionCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DispositionCode, String)
            End If
            If (TicketType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TicketType")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TicketType, String)
            End If
            If (OpenGauge Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(OpenGauge, String)
            End If
            If (CloseGauge Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CloseGauge, String)
            End If
            If (Bbls.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Bbls.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(TicketDate, Date)
            If (TicketTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(TicketTime.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Bsaw.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Bsaw.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ObsGravity.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ObsGravity.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ObsTemperature.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ObsTemperature.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (OpenTemperature.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(OpenTemperature.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (CloseTemperature.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CloseTemperature.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MtrReading.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MtrReading.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MtrFactor.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MtrFactor.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Modified.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Modified.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (User Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(User, String)
            End If
            If (TicketComments Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(TicketComments, String)
            End If
            If (UseOdometer.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(UseOdometer.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (SealOn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(SealOn, String)
            End If
            If (SealOff Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(SealOff, String)
            End If
            If (TransporterNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(TransporterNumber, String)
            End If
            If (OpenReading.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(OpenReading.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (CloseReading.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(CloseReading.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TicketMtrFactor.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(TicketMtrFactor.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PropertyNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_PropertyNumber, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Date, Date)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_TankNumber, Integer)
            If (Original_TicketNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TicketNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_TicketNumber, String)
            End If
            If (Original_DispositionCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DispositionCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_DispositionCode, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal TicketType As String, ByVal OpenGauge As String, ByVal CloseGauge As String, ByVal Bbls As Global.System.Nullable(Of Double), ByVal TicketDate As Date, ByVal TicketTime As Global.System.Nullable(Of Date), ByVal Bsaw As Global.System.Nullable(Of Single), ByVal ObsGravity As Global.System.Nullable(Of Single), ByVal ObsTemperature As Global.System.Nullable(Of Single), ByVal OpenTemperature As Global.System.Nullable(Of Single), ByVal CloseTemperature As Global.System.Nullable(Of Single), ByVal MtrReading As Global.System.Nullable(Of Double), ByVal MtrFactor As Global.System.Nullable(Of Single), ByVal Modified As Global.System.Nullable(Of Date), ByVal User As String, ByVal TicketComments As String, ByVal UseOdometer As Global.System.Nullable(Of Boolean), ByVal SealOn As String, ByVal SealOff As String, ByVal TransporterNumber As String, ByVal OpenReading As Global.System.Nullable(Of Single), ByVal CloseReading As Global.System.Nullable(Of Single), ByVal TicketMtrFactor As Global.System.Nullable(Of Single), ByVal Original_PropertyNumber As String, ByVal Original_Date As Date, ByVal Original_TankNumber As Integer, ByVal Original_TicketNumber As String, ByVal Original_DispositionCode As String) As Integer
            Return Me.Update(Original_PropertyNumber, Original_Date, Original_TankNumber, Original_TicketNumber, Original_DispositionCode, TicketType, OpenGauge, CloseGauge, Bbls, TicketDate, TicketTime, Bsaw, ObsGravity, ObsTemperature, OpenTemperature, CloseTemperature, MtrReading, MtrFactor, Modified, User, TicketComments, UseOdometer, SealOn, SealOff, TransporterNumber, OpenReading, CloseReading, TicketMtrFactor, Original_PropertyNumber, Original_Date, Original_TankNumber, Original_TicketNumber, Original_DispositionCode)
        End Function

        Public Function FillByWhere(ByVal dataTable As DSWinPumperPal.DailyTicketDataTable, ByVal WhereClause As String) As Integer
            Dim sFiller As String = ""
            Dim sSaveCmd As String = CommandCollection(0).CommandText
            Try
                If WhereClause.Trim.Length > 0 Then
                    Dim index As Integer = InStr(sSaveCmd, "ORDER BY")
                    If index > 0 Then
                        sFiller = sSaveCmd.Substring(0, index - 1) & " WHERE (" & WhereClause & ")" & sSaveCmd.Substring(index - 1)
                    Else
                        sFiller = sSaveCmd & " WHERE (" & WhereClause & ")"
                    End If
                Else
                    sFiller = sSaveCmd
                End If

                CommandCollection(0).CommandText = sFiller
                Return Fill(dataTable)
            Catch ex As Exception
                Throw ex
            Finally
                CommandCollection(0).CommandText = sSaveCmd
            End Try

        End Function

    End Class

End Namespace
