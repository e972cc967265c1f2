Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EquipmentCompressorRow
        Inherits Global.System.Data.DataRow
        
        Private tableEquipmentCompressor As EquipmentCompressorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorCylStage1Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorCylStage1NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorCylStage1Number' in table 'EquipmentCompressor' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorCylStage1NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorCylStage2Dia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorCylStage2DiaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorCylStage2Dia' in table 'EquipmentCompressor' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorCylStage2DiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorCylStage2Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorCylStage2TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorCylStage2Type' in table 'EquipmentCompressor' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorCylStage2TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorCylStage2Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorCylStage2NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorCylStage2Number' in table 'EquipmentCompressor' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorCylStage2NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorCylStage3Dia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorCylStage3DiaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorCylStage3Dia' in table 'EquipmentCompressor' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorCylStage3DiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorCylStage3TypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorCylStage3TypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorCylStage3TypeID' in table 'EquipmentCompressor' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorCylStage3TypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorCylStage3Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorCylStage3NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorCylStage3Number' in table 'EquipmentCompressor' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorCylStage3NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorNotes' in table 'EquipmentCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.ModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified' in table 'EquipmentCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'EquipmentCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorDriverLastOilChange() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorDriverLastOilChangeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorDriverLastOilChange' in table 'EquipmentCompressor' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorDriverLastOilChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorDriverType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorDriverTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorDriverType' in table 'EquipmentCompressor' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorDriverTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorFuelRate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorFuelRateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorFuelRate' in table 'EquipmentCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorFuelRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorFuelBasis() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorFuelBasisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorFuelBasis' in table 'EquipmentCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorFuelBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorLastOilChange() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorLastOilChangeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorLastOilChange' in table 'EquipmentCompressor' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorLastOilChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorLastOverhaul() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorLastOverhaulColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorLastOverhaul' in table 'EquipmentCompressor' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorLastOverhaulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorLastOverhaulHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorLastOverhaulHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorLastOverhaulHours' in table 'EquipmentCompressor' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorLastOverhaulHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorDriverLastOilChangeHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorDriverLastOilChangeHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorDriverLastOilChangeHours' in table 'EquipmentCompresso"& _ 
                            "r' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorDriverLastOilChangeHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorDriverLastOverhaul() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorDriverLastOverhaulColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorDriverLastOverhaul' in table 'EquipmentCompressor' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorDriverLastOverhaulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorDriverLastOverhaulHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorDriverLastOverhaulHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorDriverLastOverhaulHours' in table 'EquipmentCompressor"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorDriverLastOverhaulHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorFuelMetered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorFuelMeteredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorFuelMetered' in table 'EquipmentCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorFuelMeteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorType' in table 'EquipmentCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorUnitNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorUnitNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorUnitNo' in table 'EquipmentCompressor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorUnitNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompressorLastOilChangeHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentCompressor.CompressorLastOilChangeHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompressorLastOilChangeHours' in table 'EquipmentCompressor' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentCompressor.CompressorLastOilChangeHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaseRow() As LeaseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Lease_EquipmentCompressor")),LeaseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Lease_EquipmentCompressor"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorMakeNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorMakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompressorMakeNull()
            Me(Me.tableEquipmentCompressor.CompressorMakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorModelNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorModelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompressorModelNull()
            Me(Me.tableEquipmentCompressor.CompressorModelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorCylDescNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorCylDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompressorCylDescNull()
            Me(Me.tableEquipmentCompressor.CompressorCylDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorStrokeNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorStrokeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompressorStrokeNull()
            Me(Me.tableEquipmentCompressor.CompressorStrokeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorMaxRPMNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorMaxRPMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompressorMaxRPMNull()
            Me(Me.tableEquipmentCompressor.CompressorMaxRPMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorDriverMakeNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorDriverMakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompressorDriverMakeNull()
            Me(Me.tableEquipmentCompressor.CompressorDriverMakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorDriverModelNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorDriverModelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompressorDriverModelNull()
            Me(Me.tableEquipmentCompressor.CompressorDriverModelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorDriverMaxRPMNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorDriverMaxRPMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompressorDriverMaxRPMNull()
            Me(Me.tableEquipmentCompressor.CompressorDriverMaxRPMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorDriverHorsePowerNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorDriverHorsePowerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompressorDriverHorsePowerNull()
            Me(Me.tableEquipmentCompressor.CompressorDriverHorsePowerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorCylStage1DiaNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorCylStage1DiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompressorCylStage1DiaNull()
            Me(Me.tableEquipmentCompressor.CompressorCylStage1DiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorCylStage1TypeNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorCylStage1TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompressorCylStage1TypeNull()
            Me(Me.tableEquipmentCompressor.CompressorCylStage1TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorCylStage1NumberNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorCylStage1NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompressorCylStage1NumberNull()
            Me(Me.tableEquipmentCompressor.CompressorCylStage1NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompressorCylStage2DiaNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentCompressor.CompressorCylStage2DiaColumn)
        End Function
        
    End Class
    
End Class
