Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EquipmentDataCollectedRow
        Inherits Global.System.Data.DataRow
        
        Private tableEquipmentDataCollected As EquipmentDataCollectedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatCompressor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatCompressorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatCompressor' in table 'EquipmentDataCollected' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatCompressorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatPlunger() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatPlungerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatPlunger' in table 'EquipmentDataCollected' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatPlungerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatDehydrator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatDehydratorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatDehydrator' in table 'EquipmentDataCollected' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatDehydratorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatWellTest() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatWellTestColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatWellTest' in table 'EquipmentDataCollected' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatWellTestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatStatus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatStatusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatStatus' in table 'EquipmentDataCollected' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatOther() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatOtherColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatOther' in table 'EquipmentDataCollected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.ModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified' in table 'EquipmentDataCollected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'EquipmentDataCollected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.IsActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsActive' in table 'EquipmentDataCollected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatGasMeterOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatGasMeterOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatGasMeterOrder' in table 'EquipmentDataCollected' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatGasMeterOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatTanksOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatTanksOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatTanksOrder' in table 'EquipmentDataCollected' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatTanksOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatWellheadOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatWellheadOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatWellheadOrder' in table 'EquipmentDataCollected' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatWellheadOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatRunTicketsOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatRunTicketsOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatRunTicketsOrder' in table 'EquipmentDataCollected' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatRunTicketsOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatWaterHaulsOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatWaterHaulsOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatWaterHaulsOrder' in table 'EquipmentDataCollected' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatWaterHaulsOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatCompressorOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatCompressorOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatCompressorOrder' in table 'EquipmentDataCollected' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatCompressorOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatPlungerOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatPlungerOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatPlungerOrder' in table 'EquipmentDataCollected' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatPlungerOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatDehydratorOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatDehydratorOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatDehydratorOrder' in table 'EquipmentDataCollected' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatDehydratorOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatWellTestOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatWellTestOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatWellTestOrder' in table 'EquipmentDataCollected' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatWellTestOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatStatusOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatStatusOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatStatusOrder' in table 'EquipmentDataCollected' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatStatusOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatOtherOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatOtherOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatOtherOrder' in table 'EquipmentDataCollected' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatOtherOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WelltestOilReq() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.WelltestOilReqColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WelltestOilReq' in table 'EquipmentDataCollected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.WelltestOilReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WelltestWaterReq() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.WelltestWaterReqColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WelltestWaterReq' in table 'EquipmentDataCollected' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.WelltestWaterReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WelltestGasReq() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.WelltestGasReqColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WelltestGasReq' in table 'EquipmentDataCollected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.WelltestGasReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatWaterMeter() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatWaterMeterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatWaterMeter' in table 'EquipmentDataCollected' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatWaterMeterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipDatWaterMeterOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.EquipDatWaterMeterOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipDatWaterMeterOrder' in table 'EquipmentDataCollected' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.EquipDatWaterMeterOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OilMeterType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.OilMeterTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OilMeterType' in table 'EquipmentDataCollected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.OilMeterTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowLoadWater() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentDataCollected.ShowLoadWaterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowLoadWater' in table 'EquipmentDataCollected' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentDataCollected.ShowLoadWaterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaseRow() As LeaseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_Lease_EquipmentDataCollTypeRel1")),LeaseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_Lease_EquipmentDataCollTypeRel1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lease2Row() As Lease2Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_Lease_EquipmentDataCollTypeRel")),Lease2Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_Lease_EquipmentDataCollTypeRel"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEquipDatGasMeterNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentDataCollected.EquipDatGasMeterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEquipDatGasMeterNull()
            Me(Me.tableEquipmentDataCollected.EquipDatGasMeterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEquipDatTanksNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentDataCollected.EquipDatTanksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEquipDatTanksNull()
            Me(Me.tableEquipmentDataCollected.EquipDatTanksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEquipDatWellheadNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentDataCollected.EquipDatWellheadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEquipDatWellheadNull()
            Me(Me.tableEquipmentDataCollected.EquipDatWellheadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEquipDatRunTicketsNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentDataCollected.EquipDatRunTicketsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEquipDatRunTicketsNull()
            Me(Me.tableEquipmentDataCollected.EquipDatRunTicketsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEquipDatWaterHaulsNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentDataCollected.EquipDatWaterHaulsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEquipDatWaterHaulsNull()
            Me(Me.tableEquipmentDataCollected.EquipDatWaterHaulsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEquipDatCompressorNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentDataCollected.EquipDatCompressorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEquipDatCompressorNull()
            Me(Me.tableEquipmentDataCollected.EquipDatCompressorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEquipDatPlungerNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentDataCollected.EquipDatPlungerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEquipDatPlungerNull()
            Me(Me.tableEquipmentDataCollected.EquipDatPlungerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEquipDatDehydratorNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentDataCollected.EquipDatDehydratorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEquipDatDehydratorNull()
            Me(Me.tableEquipmentDataCollected.EquipDatDehydratorColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
