Option Strict Off
Option Explicit On

Namespace DSWinPumperPalTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DailyWellTestTableAdapter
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
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DailyWellTest"
            tableMapping.ColumnMappings.Add("PropertyNumber", "PropertyNumber")
            tableMapping.ColumnMappings.Add("Date", "Date")
            tableMapping.ColumnMappings.Add("Bopd", "Bopd")
            tableMapping.ColumnMappings.Add("Bwpd", "Bwpd")
            tableMapping.ColumnMappings.Add("Mcfd", "Mcfd")
            tableMapping.ColumnMappings.Add("Comment", "Comment")
            tableMapping.ColumnMappings.Add("WellheadTbgPres", "WellheadTbgPres")
            tableMapping.ColumnMappings.Add("WellheadCsgPres", "WellheadCsgPres")
            tableMapping.ColumnMappings.Add("WellheadChoke", "WellheadChoke")
            tableMapping.ColumnMappings.Add("GasMeterType", "GasMeterType")
            tableMapping.ColumnMappings.Add("GasCoefficient", "GasCoefficient")
            tableMapping.ColumnMappings.Add("GasLinePressure", "GasLinePressure")
            tableMapping.ColumnMappings.Add("GasDifferential", "GasDifferential")
            tableMapping.ColumnMappings.Add("GasTemperature", "GasTemperature")
            tableMapping.ColumnMappings.Add("SepPres", "SepPres")
            tableMapping.ColumnMappings.Add("Amps1", "Amps1")
            tableMapping.ColumnMappings.Add("Amps2", "Amps2")
            tableMapping.ColumnMappings.Add("SimpleTestBo", "SimpleTestBo")
            tableMapping.ColumnMappings.Add("SimpleTestBw", "SimpleTestBw")
            tableMapping.ColumnMappings.Add("TimedTestHrs", "TimedTestHrs")
            tableMapping.ColumnMappings.Add("TimedTestTotFluid", "TimedTestTotFluid")
            tableMapping.ColumnMappings.Add("TimedTestOilCut", "TimedTestOilCut")
            tableMapping.ColumnMappings.Add("JointsToFluid", "JointsToFluid")
            tableMapping.ColumnMappings.Add("PumpSubmergence", "PumpSubmergence")
            tableMapping.ColumnMappings.Add("WaterSpecificGravity", "WaterSpecificGravity")
            tableMapping.ColumnMappings.Add("Modified", "Modified")
            tableMapping.ColumnMappings.Add("User", "User")
            tableMapping.ColumnMappings.Add("SepTemp", "SepTemp")
            tableMapping.ColumnMappings.Add("BadTest", "BadTest")
            tableMapping.ColumnMappings.Add("PumpEfficiency", "PumpEfficiency")
            tableMapping.ColumnMappings.Add("SimpleTestMcf", "SimpleTestMcf")
            tableMapping.ColumnMappings.Add("PercentRunning", "PercentRunning")
            tableMapping.ColumnMappings.Add("SPM", "SPM")
            tableMapping.ColumnMappings.Add("PumpDepth", "PumpDepth")
            tableMapping.ColumnMappings.Add("FluidLevel", "FluidLevel")
            tableMapping.ColumnMappings.Add("FluidLevelDate", "FluidLevelDate")
            tableMapping.ColumnMappings.Add("NotForAllocation", "NotForAllocation")
            tableMapping.ColumnMappings.Add("TestMethod", "TestMethod")
            tableMapping.ColumnMappings.Add("ShutInTbg", "ShutInTbg")
            tableMapping.ColumnMappings.Add("ShutInCsg", "ShutInCsg")
            tableMapping.ColumnMappings.Add("StrokeLength", "StrokeLength")
            tableMapping.ColumnMappings.Add("GOR", "GOR")
            tableMapping.ColumnMappings.Add("GWR", "GWR")
            tableMapping.ColumnMappings.Add("TotalJoints", "TotalJoints")
            tableMapping.ColumnMappings.Add("PumpSize", "PumpSize")
            tableMapping.ColumnMappings.Add("RPM", "RPM")
            tableMapping.ColumnMappings.Add("Torque", "Torque")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [DailyWellTest] WHERE (([PropertyNumber] = @Original_PropertyNumber)" & _ 
                " AND ([Date] = @Original_Date))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [DailyWellTest] ([PropertyNumber], [Date], [Bopd], [Bwpd], [Mcfd], [C"& _ 
                "omment], [WellheadTbgPres], [WellheadCsgPres], [WellheadChoke], [GasMeterType], "& _ 
                "[GasCoefficient], [GasLinePressure], [GasDifferential], [GasTemperature], [SepPr"& _ 
                "es], [SepTemp], [Amps1], [Amps2], [SimpleTestBo], [SimpleTestBw], [TimedTestHrs]"& _ 
                ", [TimedTestTotFluid], [TimedTestOilCut], [JointsToFluid], [PumpSubmergence], [W"& _ 
                "aterSpecificGravity], [Modified], [User], [BadTest], [PumpEfficiency], [SimpleTe"& _ 
                "stMcf], [PercentRunning], [SPM], [PumpDepth], [FluidLevel], [FluidLevelDate], [N"& _ 
                "otForAllocation], [TestMethod], [ShutInTbg], [ShutInCsg], [StrokeLength], [GOR],"& _ 
                " [GWR], [TotalJoints], [PumpSize], [RPM], [Torque]) VALUES (@PropertyNumber, @Da"& _ 
                "te, @Bopd, @Bwpd, @Mcfd, @Comment, @WellheadTbgPres, @WellheadCsgPres, @Wellhead"& _ 
                "Choke, @GasMeterType, @GasCoefficient, @GasLinePressure, @GasDifferential, @GasT"& _ 
                "emperature, @SepPres, @SepTemp, @Amps1, @Amps2, @SimpleTestBo, @SimpleTestBw, @T"& _ 
                "imedTestHrs, @TimedTestTotFluid, @TimedTestOilCut, @JointsToFluid, @PumpSubmerge"& _ 
                "nce, @WaterSpecificGravity, @Modified, @User, @BadTest, @PumpEfficiency, @Simple"& _ 
                "TestMcf, @PercentRunning, @SPM, @PumpDepth, @FluidLevel, @FluidLevelDate, @NotFo"& _ 
                "rAllocation, @TestMethod, @ShutInTbg, @ShutInCsg, @StrokeLength, @GOR, @GWR, @To"& _ 
                "talJoints, @PumpSize, @RPM, @Torque)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Bopd", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Bopd", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Bwpd", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Bwpd", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Mcfd", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Mcfd", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Comment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Comment", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WellheadTbgPres", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WellheadTbgPres", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WellheadCsgPres", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WellheadCsgPres", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WellheadChoke", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WellheadChoke", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeterType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GasMeterType", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasCoefficient", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GasCoefficient", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasLinePressure", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GasLinePressure", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasDifferential", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GasDifferential", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasTemperature", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GasTemperature", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SepPres", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SepPres", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SepTemp", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SepTemp", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Amps1", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Amps1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Amps2", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Amps2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SimpleTestBo", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SimpleTestBo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SimpleTestBw", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SimpleTestBw", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TimedTestHrs", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TimedTestHrs", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TimedTestTotFluid", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TimedTestTotFluid", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TimedTestOilCut", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TimedTestOilCut", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@JointsToFluid", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "JointsToFluid", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpSubmergence", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PumpSubmergence", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterSpecificGravity", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WaterSpecificGravity", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Modified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Modified", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@User", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "User", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@BadTest", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "BadTest", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpEfficiency", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PumpEfficiency", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SimpleTestMcf", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SimpleTestMcf", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PercentRunning", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PercentRunning", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SPM", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SPM", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpDepth", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PumpDepth", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@FluidLevel", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FluidLevel", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@FluidLevelDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FluidLevelDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@NotForAllocation", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NotForAllocation", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TestMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TestMethod", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ShutInTbg", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ShutInTbg", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ShutInCsg", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ShutInCsg", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@StrokeLength", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "StrokeLength", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GOR", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GOR", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GWR", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GWR", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TotalJoints", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TotalJoints", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpSize", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PumpSize", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@RPM", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RPM", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Torque", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Torque", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [DailyWellTest] SET [PropertyNumber] = @PropertyNumber, [Date] = @Date, ["& _ 
                "Bopd] = @Bopd, [Bwpd] = @Bwpd, [Mcfd] = @Mcfd, [Comment] = @Comment, [WellheadTb"& _ 
                "gPres] = @WellheadTbgPres, [WellheadCsgPres] = @WellheadCsgPres, [WellheadChoke]"& _ 
                " = @WellheadChoke, [GasMeterType] = @GasMeterType, [GasCoefficient] = @GasCoeffi"& _ 
                "cient, [GasLinePressure] = @GasLinePressure, [GasDifferential] = @GasDifferentia"& _ 
                "l, [GasTemperature] = @GasTemperature, [SepPres] = @SepPres, [SepTemp] = @SepTem"& _ 
                "p, [Amps1] = @Amps1, [Amps2] = @Amps2, [SimpleTestBo] = @SimpleTestBo, [SimpleTe"& _ 
                "stBw] = @SimpleTestBw, [TimedTestHrs] = @TimedTestHrs, [TimedTestTotFluid] = @Ti"& _ 
                "medTestTotFluid, [TimedTestOilCut] = @TimedTestOilCut, [JointsToFluid] = @JointsT"& _ 
                "oFluid, [PumpSubmergence] = @PumpSubmergence, [WaterSpecificGravity] = @WaterSpec"& _ 
                "ificGravity, [Modified] = @Modified, [User] = @User, [BadTest] = @BadTest, [Pump"& _ 
                "Efficiency] = @PumpEfficiency, [SimpleTestMcf] = @SimpleTestMcf, [PercentRunning"& _ 
                "] = @PercentRunning, [SPM] = @SPM, [PumpDepth] = @PumpDepth, [FluidLevel] = @Flu"& _ 
                "idLevel, [FluidLevelDate] = @FluidLevelDate, [NotForAllocation] = @NotForAllocat"& _ 
                "ion, [TestMethod] = @TestMethod, [ShutInTbg] = @ShutInTbg, [ShutInCsg] = @ShutInC"& _ 
                "sg, [StrokeLength] = @StrokeLength, [GOR] = @GOR, [GWR] = @GWR, [TotalJoints] = "& _ 
                "@TotalJoints, [PumpSize] = @PumpSize, [RPM] = @RPM, [Torque] = @Torque WHERE (([P"& _ 
                "ropertyNumber] = @Original_PropertyNumber) AND ([Date] = @Original_Date))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Bopd", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Bopd", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Bwpd", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Bwpd", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Mcfd", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Mcfd", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Comment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Comment", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WellheadTbgPres", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WellheadTbgPres", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WellheadCsgPres", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WellheadCsgPres", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WellheadChoke", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WellheadChoke", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasMeterType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GasMeterType", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasCoefficient", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GasCoefficient", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasLinePressure", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GasLinePressure", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasDifferential", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GasDifferential", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GasTemperature", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GasTemperature", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SepPres", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SepPres", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SepTemp", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SepTemp", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Amps1", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Amps1", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Amps2", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Amps2", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SimpleTestBo", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SimpleTestBo", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SimpleTestBw", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SimpleTestBw", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TimedTestHrs", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TimedTestHrs", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TimedTestTotFluid", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TimedTestTotFluid", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TimedTestOilCut", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TimedTestOilCut", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@JointsToFluid", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "JointsToFluid", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpSubmergence", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PumpSubmergence", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@WaterSpecificGravity", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "WaterSpecificGravity", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Modified", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Modified", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@User", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "User", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@BadTest", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "BadTest", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpEfficiency", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PumpEfficiency", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SimpleTestMcf", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SimpleTestMcf", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PercentRunning", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PercentRunning", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@SPM", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SPM", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpDepth", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PumpDepth", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@FluidLevel", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FluidLevel", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@FluidLevelDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "FluidLevelDate", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@NotForAllocation", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NotForAllocation", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TestMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TestMethod", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ShutInTbg", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ShutInTbg", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@ShutInCsg", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ShutInCsg", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@StrokeLength", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "StrokeLength", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GOR", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GOR", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GWR", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GWR", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@TotalJoints", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TotalJoints", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PumpSize", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PumpSize", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@RPM", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RPM", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Torque", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Torque", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Original_Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection
            Me._connection.ConnectionString = My.MySettings.Default.WinPumperPalConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT PropertyNumber, Date, Bopd, Bwpd, Mcfd, Comment, WellheadTbgPres, Wellhead"& _ 
                "CsgPres, WellheadChoke, GasMeterType, GasCoefficient, GasLinePressure, GasDiffere"& _ 
                "ntial, GasTemperature, SepPres, SepTemp, Amps1, Amps2, SimpleTestBo, SimpleTestBw"& _ 
                ", TimedTestHrs, TimedTestTotFluid, TimedTestOilCut, JointsToFluid, PumpSubmergen"& _ 
                "ce, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         WaterSpecificGravity, Modified, [User], BadTest, PumpEfficiency, SimpleTest"& _ 
                "Mcf, PercentRunning, SPM, PumpDepth, FluidLevel, FluidLevelDate, NotForAllocation"& _ 
                ", TestMethod, ShutInTbg, ShutInCsg, StrokeLength, GOR, GWR, TotalJoints, PumpSiz"& _ 
                "e, RPM, Torque"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM  DailyWellTest"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY PropertyNumber, Date"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      SELECT COUNT(*)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      FROM DailyWellTest"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      WHERE (PropertyNumber=@PropertyNumber) AND (Date=@Date)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                    "
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Date", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Amps1, Amps2, BadTest, Bopd, Bwpd, Comment, Date, FluidLevel, FluidLevelDa"& _ 
                "te, GOR, GWR, GasCoefficient, GasDifferential, GasLinePressure, GasMeterType, Gas"& _ 
                "Temperature, JointsToFluid, Mcfd, Modified, NotForAllocation, PercentRunning, Pr"& _ 
                "opertyNumber, PumpDepth, PumpEfficiency, PumpSize, PumpSubmergence, RPM, SPM, Se"& _ 
                "pPres, SepTemp, ShutInCsg, ShutInTbg, SimpleTestBo, SimpleTestBw, SimpleTestMcf,"& _ 
                " StrokeLength, TestMethod, TimedTestHrs, TimedTestOilCut, TimedTestTotFluid, Tor"& _ 
                "que, TotalJoints, [User], WaterSpecificGravity, WellheadChoke, WellheadCsgPres, "& _ 
                "WellheadTbgPres FROM DailyWellTest WHERE (PropertyNumber = @PropertyNumber) AND "& _ 
                "(Date <= @Date) ORDER BY Date DESC"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PropertyNumber", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Date", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT Amps1, Amps2, BadTest, Bopd, Bwpd, Comment, Date, FluidLevel, FluidLevelDa"& _ 
                "te, GOR, GWR, GasCoefficient, GasDifferential, GasLinePressure, GasMeterType, Gas"& _ 
                "Temperature, JointsToFluid, Mcfd, Modified, NotForAllocation, PercentRunning, Pr"& _ 
                "opertyNumber, PumpDepth, PumpEfficiency, PumpSize, PumpSubmergence, RPM, SPM, Se"& _ 
                "pPres, SepTemp, ShutInCsg, ShutInTbg, SimpleTestBo, SimpleTestBw, SimpleTestMcf,"& _ 
                " StrokeLength, TestMethod, TimedTestHrs, TimedTestOilCut, TimedTestTotFluid, Tor"& _ 
                "que, TotalJoints, [User], WaterSpecificGravity, WellheadChoke, WellheadCsgPres, "& _ 
                "WellheadTbgPres FROM DailyWellTest WHERE (PropertyNumber = @PROPNO) AND (Date <="& _ 
                " @DATE2) AND (NotForAllocation = 0 OR NotForAllocation IS NULL) ORDER BY Date DE"& _ 
                "SC"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PROPNO", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DATE2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT Amps1, Amps2, BadTest, Bopd, Bwpd, Comment, Date, FluidLevel, FluidLevelDa"& _ 
                "te, GOR, GWR, GasCoefficient, GasDifferential, GasLinePressure, GasMeterType, Gas"& _ 
                "Temperature, JointsToFluid, Mcfd, Modified, NotForAllocation, PercentRunning, Pr"& _ 
                "opertyNumber, PumpDepth, PumpEfficiency, PumpSize, PumpSubmergence, RPM, SPM, Se"& _ 
                "pPres, SepTemp, ShutInCsg, ShutInTbg, SimpleTestBo, SimpleTestBw, SimpleTestMcf,"& _ 
                " StrokeLength, TestMethod, TimedTestHrs, TimedTestOilCut, TimedTestTotFluid, Tor"& _ 
                "que, TotalJoints, [User], WaterSpecificGravity, WellheadChoke, WellheadCsgPres, "& _ 
                "WellheadTbgPres FROM DailyWellTest WHERE (Date = @DATE) AND (PropertyNumber = @P"& _ 
                "ROPERTYNUMBER) ORDER BY PropertyNumber, Date"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PROPERTYNUMBER", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(5) = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT TOP (1) Date FROM DailyWellTest WHERE (PropertyNumber = @PROPNO) AND (Date "& _ 
                "> @DATE2)  AND (NotForAllocation = 0 OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "               NotForAllocation IS NULL)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY Date"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PROPNO", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PropertyNumber", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DATE2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Date", Global.System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DSWinPumperPal.DailyWellTestDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DSWinPumperPal.DailyWellTestDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DSWinPumperPal.DailyWellTestDataTable = New DSWinPumperPal.DailyWellTestDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByID(ByVal dataTable As DSWinPumperPal.DailyWellTestDataTable, ByVal PropertyNumber As String, ByVal _Date As Date) As Integer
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
        Public Overloads Overridable Function GetDataByID(ByVal PropertyNumber As String, ByVal _Date As Date) As DSWinPumperPal.DailyWellTestDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(_Date,Date)
            Dim dataTable As DSWinPumperPal.DailyWellTestDataTable = New DSWinPumperPal.DailyWellTestDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByMostRecentTest(ByVal dataTable As DSWinPumperPal.DailyWellTestDataTable, ByVal PROPNO As String, ByVal DATE2 As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (PROPNO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROPNO")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PROPNO,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DATE2,Date)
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
        Public Overloads Overridable Function GetDataByMostRecentTest(ByVal PROPNO As String, ByVal DATE2 As Date) As DSWinPumperPal.DailyWellTestDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (PROPNO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROPNO")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PROPNO,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DATE2,Date)
            Dim dataTable As DSWinPumperPal.DailyWellTestDataTable = New DSWinPumperPal.DailyWellTestDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByWelltest(ByVal dataTable As DSWinPumperPal.DailyWellTestDataTable, ByVal _DATE As Date, ByVal PROPERTYNUMBER As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(_DATE,Date)
            If (PROPERTYNUMBER Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROPERTYNUMBER")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(PROPERTYNUMBER,String)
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
        Public Overloads Overridable Function GetDataByWelltest(ByVal _DATE As Date, ByVal PROPERTYNUMBER As String) As DSWinPumperPal.DailyWellTestDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(_DATE,Date)
            If (PROPERTYNUMBER Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROPERTYNUMBER")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(PROPERTYNUMBER,String)
            End If
            Dim dataTable As DSWinPumperPal.DailyWellTestDataTable = New DSWinPumperPal.DailyWellTestDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DSWinPumperPal.DailyWellTestDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DSWinPumperPal) As Integer
            Return Me.Adapter.Update(dataSet, "DailyWellTest")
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
        Public Overloads Overridable Function Insert(ByVal PropertyNumber As String, ByVal _Date As Date, ByVal Bopd As Global.System.Nullable(Of Single), ByVal Bwpd As Global.System.Nullable(Of Single), ByVal Mcfd As Global.System.Nullable(Of Single), ByVal Comment As String, ByVal WellheadTbgPres As Global.System.Nullable(Of Single), ByVal WellheadCsgPres As Global.System.Nullable(Of Single), ByVal WellheadChoke As Global.System.Nullable(Of Single), ByVal GasMeterType As String, ByVal GasCoefficient As Global.System.Nullable(Of Single), ByVal GasLinePressure As Global.System.Nullable(Of Single), ByVal GasDifferential As Global.System.Nullable(Of Single), ByVal GasTemperature As Global.System.Nullable(Of Single), ByVal SepPres As Global.System.Nullable(Of Single), ByVal SepTemp As Global.System.Nullable(Of Single), ByVal Amps1 As Global.System.Nullable(Of Single), ByVal Amps2 As Global.System.Nullable(Of Single), ByVal SimpleTestBo As Global.System.Nullable(Of Single), ByVal SimpleTestBw As Global.System.Nullable(Of Single), ByVal TimedTestHrs As Global.System.Nullable(Of Single), ByVal TimedTestTotFluid As Global.System.Nullable(Of Single), ByVal TimedTestOilCut As Global.System.Nullable(Of Single), ByVal JointsToFluid As Global.System.Nullable(Of Single), ByVal PumpSubmergence As Global.System.Nullable(Of Single), ByVal WaterSpecificGravity As Global.System.Nullable(Of Single), ByVal Modified As Global.System.Nullable(Of Date), ByVal User As String, ByVal BadTest As Global.System.Nullable(Of Boolean), ByVal PumpEfficiency As Global.System.Nullable(Of Single), ByVal SimpleTestMcf As Global.System.Nullable(Of Single), ByVal PercentRunning As Global.System.Nullable(Of Single), ByVal SPM As Global.System.Nullable(Of Single), ByVal PumpDepth As Global.System.Nullable(Of Single), ByVal FluidLevel As Global.System.Nullable(Of Single), ByVal FluidLevelDate As Global.System.Nullable(Of Date), ByVal NotForAllocation As Global.System.Nullable(Of Boolean), ByVal TestMethod As String, ByVal ShutInTbg As Global.System.Nullable(Of Single), ByVal ShutInCsg As Global.System.Nullable(Of Single), ByVal StrokeLength As Global.System.Nullable(Of Single), ByVal GOR As Global.System.Nullable(Of Single), ByVal GWR As Global.System.Nullable(Of Single), ByVal TotalJoints As Global.System.Nullable(Of Single), ByVal PumpSize As Global.System.Nullable(Of Double), ByVal RPM As Global.System.Nullable(Of Double), ByVal Torque As Global.System.Nullable(Of Double)) As Integer
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(_Date,Date)
            If (Bopd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Bopd.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Bwpd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Bwpd.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Mcfd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Mcfd.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Comment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Comment,String)
            End If
            If (WellheadTbgPres.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(WellheadTbgPres.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (WellheadCsgPres.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(WellheadCsgPres.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (WellheadChoke.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(WellheadChoke.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (GasMeterType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(GasMeterType,String)
            End If
            If (GasCoefficient.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(GasCoefficient.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (GasLinePressure.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(GasLinePressure.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (GasDifferential.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(GasDifferential.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (GasTemperature.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(GasTemperature.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (SepPres.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SepPres.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (SepTemp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SepTemp.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Amps1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Amps1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Amps2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Amps2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (SimpleTestBo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(SimpleTestBo.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (SimpleTestBw.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(SimpleTestBw.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (TimedTestHrs.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(TimedTestHrs.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (TimedTestTotFluid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(TimedTestTotFluid.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (TimedTestOilCut.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(TimedTestOilCut.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (JointsToFluid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(JointsToFluid.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (PumpSubmergence.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(PumpSubmergence.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (WaterSpecificGravity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(WaterSpecificGravity.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Modified.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Modified.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (User Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(User,String)
            End If
            If (BadTest.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(BadTest.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PumpEfficiency.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PumpEfficiency.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SimpleTestMcf.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(SimpleTestMcf.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (PercentRunning.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PercentRunning.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SPM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(SPM.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (PumpDepth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(PumpDepth.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (FluidLevel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(FluidLevel.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (FluidLevelDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(FluidLevelDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (NotForAllocation.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(NotForAllocation.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (TestMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(TestMethod,String)
            End If
            If (ShutInTbg.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ShutInTbg.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ShutInCsg.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ShutInCsg.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (StrokeLength.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(StrokeLength.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (GOR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(GOR.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (GWR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(GWR.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (TotalJoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(TotalJoints.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (PumpSize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(PumpSize.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (RPM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(RPM.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Torque.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Torque.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal PropertyNumber As String, ByVal _Date As Date, ByVal Bopd As Global.System.Nullable(Of Single), ByVal Bwpd As Global.System.Nullable(Of Single), ByVal Mcfd As Global.System.Nullable(Of Single), ByVal Comment As String, ByVal WellheadTbgPres As Global.System.Nullable(Of Single), ByVal WellheadCsgPres As Global.System.Nullable(Of Single), ByVal WellheadChoke As Global.System.Nullable(Of Single), ByVal GasMeterType As String, ByVal GasCoefficient As Global.System.Nullable(Of Single), ByVal GasLinePressure As Global.System.Nullable(Of Single), ByVal GasDifferential As Global.System.Nullable(Of Single), ByVal GasTemperature As Global.System.Nullable(Of Single), ByVal SepPres As Global.System.Nullable(Of Single), ByVal SepTemp As Global.System.Nullable(Of Single), ByVal Amps1 As Global.System.Nullable(Of Single), ByVal Amps2 As Global.System.Nullable(Of Single), ByVal SimpleTestBo As Global.System.Nullable(Of Single), ByVal SimpleTestBw As Global.System.Nullable(Of Single), ByVal TimedTestHrs As Global.System.Nullable(Of Single), ByVal TimedTestTotFluid As Global.System.Nullable(Of Single), ByVal TimedTestOilCut As Global.System.Nullable(Of Single), ByVal JointsToFluid As Global.System.Nullable(Of Single), ByVal PumpSubmergence As Global.System.Nullable(Of Single), ByVal WaterSpecificGravity As Global.System.Nullable(Of Single), ByVal Modified As Global.System.Nullable(Of Date), ByVal User As String, ByVal BadTest As Global.System.Nullable(Of Boolean), ByVal PumpEfficiency As Global.System.Nullable(Of Single), ByVal SimpleTestMcf As Global.System.Nullable(Of Single), ByVal PercentRunning As Global.System.Nullable(Of Single), ByVal SPM As Global.System.Nullable(Of Single), ByVal PumpDepth As Global.System.Nullable(Of Single), ByVal FluidLevel As Global.System.Nullable(Of Single), ByVal FluidLevelDate As Global.System.Nullable(Of Date), ByVal NotForAllocation As Global.System.Nullable(Of Boolean), ByVal TestMethod As String, ByVal ShutInTbg As Global.System.Nullable(Of Single), ByVal ShutInCsg As Global.System.Nullable(Of Single), ByVal StrokeLength As Global.System.Nullable(Of Single), ByVal GOR As Global.System.Nullable(Of Single), ByVal GWR As Global.System.Nullable(Of Single), ByVal TotalJoints As Global.System.Nullable(Of Single), ByVal PumpSize As Global.System.Nullable(Of Double), ByVal RPM As Global.System.Nullable(Of Double), ByVal Torque As Global.System.Nullable(Of Double), ByVal Original_PropertyNumber As String, ByVal Original_Date As Date) As Integer
            If (PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PropertyNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PropertyNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(_Date,Date)
            If (Bopd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Bopd.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Bwpd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Bwpd.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Mcfd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Mcfd.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Comment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Comment,String)
            End If
            If (WellheadTbgPres.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(WellheadTbgPres.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (WellheadCsgPres.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(WellheadCsgPres.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (WellheadChoke.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(WellheadChoke.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (GasMeterType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(GasMeterType,String)
            End If
            If (GasCoefficient.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(GasCoefficient.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (GasLinePressure.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(GasLinePressure.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (GasDifferential.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(GasDifferential.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (GasTemperature.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(GasTemperature.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (SepPres.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SepPres.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (SepTemp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SepTemp.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Amps1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Amps1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Amps2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Amps2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (SimpleTestBo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(SimpleTestBo.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (SimpleTestBw.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(SimpleTestBw.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (TimedTestHrs.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(TimedTestHrs.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (TimedTestTotFluid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(TimedTestTotFluid.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (TimedTestOilCut.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(TimedTestOilCut.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (JointsToFluid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(JointsToFluid.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (PumpSubmergence.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(PumpSubmergence.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (WaterSpecificGravity.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(WaterSpecificGravity.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Modified.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Modified.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (User Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(User,String)
            End If
            If (BadTest.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(BadTest.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PumpEfficiency.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PumpEfficiency.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SimpleTestMcf.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(SimpleTestMcf.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (PercentRunning.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(PercentRunning.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SPM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(SPM.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (PumpDepth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(PumpDepth.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (FluidLevel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(FluidLevel.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (FluidLevelDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(FluidLevelDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (NotForAllocation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(NotForAllocation.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (TestMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(TestMethod,String)
            End If
            If (ShutInTbg.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(ShutInTbg.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ShutInCsg.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ShutInCsg.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (StrokeLength.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(StrokeLength.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (GOR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(GOR.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (GWR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(GWR.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (TotalJoints.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(TotalJoints.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (PumpSize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(PumpSize.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (RPM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(RPM.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Torque.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Torque.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_PropertyNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PropertyNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_PropertyNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Date,Date)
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
        Public Overloads Overridable Function Update(ByVal Bopd As Global.System.Nullable(Of Single), ByVal Bwpd As Global.System.Nullable(Of Single), ByVal Mcfd As Global.System.Nullable(Of Single), ByVal Comment As String, ByVal WellheadTbgPres As Global.System.Nullable(Of Single), ByVal WellheadCsgPres As Global.System.Nullable(Of Single), ByVal WellheadChoke As Global.System.Nullable(Of Single), ByVal GasMeterType As String, ByVal GasCoefficient As Global.System.Nullable(Of Single), ByVal GasLinePressure As Global.System.Nullable(Of Single), ByVal GasDifferential As Global.System.Nullable(Of Single), ByVal GasTemperature As Global.System.Nullable(Of Single), ByVal SepPres As Global.System.Nullable(Of Single), ByVal SepTemp As Global.System.Nullable(Of Single), ByVal Amps1 As Global.System.Nullable(Of Single), ByVal Amps2 As Global.System.Nullable(Of Single), ByVal SimpleTestBo As Global.System.Nullable(Of Single), ByVal SimpleTestBw As Global.System.Nullable(Of Single), ByVal TimedTestHrs As Global.System.Nullable(Of Single), ByVal TimedTestTotFluid As Global.System.Nullable(Of Single), ByVal TimedTestOilCut As Global.System.Nullable(Of Single), ByVal JointsToFluid As Global.System.Nullable(Of Single), ByVal PumpSubmergence As Global.System.Nullable(Of Single), ByVal WaterSpecificGravity As Global.System.Nullable(Of Single), ByVal Modified As Global.System.Nullable(Of Date), ByVal User As String, ByVal BadTest As Global.System.Nullable(Of Boolean), ByVal PumpEfficiency As Global.System.Nullable(Of Single), ByVal SimpleTestMcf As Global.System.Nullable(Of Single), ByVal PercentRunning As Global.System.Nullable(Of Single), ByVal SPM As Global.System.Nullable(Of Single), ByVal PumpDepth As Global.System.Nullable(Of Single), ByVal FluidLevel As Global.System.Nullable(Of Single), ByVal FluidLevelDate As Global.System.Nullable(Of Date), ByVal NotForAllocation As Global.System.Nullable(Of Boolean), ByVal TestMethod As String, ByVal ShutInTbg As Global.System.Nullable(Of Single), ByVal ShutInCsg As Global.System.Nullable(Of Single), ByVal StrokeLength As Global.System.Nullable(Of Single), ByVal GOR As Global.System.Nullable(Of Single), ByVal GWR As Global.System.Nullable(Of Single), ByVal TotalJoints As Global.System.Nullable(Of Single), ByVal PumpSize As Global.System.Nullable(Of Double), ByVal RPM As Global.System.Nullable(Of Double), ByVal Torque As Global.System.Nullable(Of Double), ByVal Original_PropertyNumber As String, ByVal Original_Date As Date) As Integer
            Return Me.Update(Original_PropertyNumber, Original_Date, Bopd, Bwpd, Mcfd, Comment, WellheadTbgPres, WellheadCsgPres, WellheadChoke, GasMeterType, GasCoefficient, GasLinePressure, GasDifferential, GasTemperature, SepPres, SepTemp, Amps1, Amps2, SimpleTestBo, SimpleTestBw, TimedTestHrs, TimedTestTotFluid, TimedTestOilCut, JointsToFluid, PumpSubmergence, WaterSpecificGravity, Modified, User, BadTest, PumpEfficiency, SimpleTestMcf, PercentRunning, SPM, PumpDepth, FluidLevel, FluidLevelDate, NotForAllocation, TestMethod, ShutInTbg, ShutInCsg, StrokeLength, GOR, GWR, TotalJoints, PumpSize, RPM, Torque, Original_PropertyNumber, Original_Date)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function CheckExistingWellTest(ByVal PropertyNumber As String, ByVal _Date As Date) As Object
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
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
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetNextWelltestDate(ByVal PROPNO As String, ByVal DATE2 As Date) As Object
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(5)
            If (PROPNO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PROPNO")
            Else
                command.Parameters(0).Value = CType(PROPNO,String)
            End If
            command.Parameters(1).Value = CType(DATE2,Date)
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
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        Public Function FillByWhere(ByVal dataTable As DSWinPumperPal.DailyWellTestDataTable, ByVal WhereClause As String) As Integer
            Dim index As Integer
            Dim sb As String = ""
            Dim s As String = CommandCollection(0).CommandText
            Try 
                If (WhereClause.Trim.Length > 0) Then
                    index = InStr(s, "ORDER BY")
                    If (index > 0) Then
                        sb = s.Substring(0, index - 1) & " WHERE (" & WhereClause & ")" & s.Substring(index - 1)
                    Else
                        sb = s & " WHERE (" & WhereClause & ")"
                    End If
                Else
                    sb = s
                End If
                CommandCollection(0).CommandText = sb
                Return Fill(dataTable)
            Catch ex As Exception
                Throw (ex)
            Finally
                CommandCollection(0).CommandText = s
            End Try
        End Function
    End Class
    
End Namespace
