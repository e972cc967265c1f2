Option Strict Off
Option Explicit On

Partial Public Class DSWinPumperPal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EquipmentPlungerRow
        Inherits Global.System.Data.DataRow
        
        Private tableEquipmentPlunger As EquipmentPlungerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserNull()
            Me(Me.tableEquipmentPlunger.UserColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EquipmentPumpingUnitRow
        Inherits Global.System.Data.DataRow
        
        Private tableEquipmentPumpingUnit As EquipmentPumpingUnitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEquipmentPumpingUnit = CType(Me.Table,EquipmentPumpingUnitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyNumber() As String
            Get
                Return CType(Me(Me.tableEquipmentPumpingUnit.PropertyNumberColumn),String)
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PropertyNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tableEquipmentPumpingUnit.DateColumn),Date)
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitMake() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitMakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitMake' in table 'EquipmentPumpingUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitMakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDesignation() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitDesignationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDesignation' in table 'EquipmentPumpingUnit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitDesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitSheavesDiametersGearBox() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitSheavesDiametersGearBoxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitSheavesDiametersGearBox' in table 'EquipmentPumpingUn"& _ 
                            "it' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitSheavesDiametersGearBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitSheavesDiametersMotor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitSheavesDiametersMotorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitSheavesDiametersMotor' in table 'EquipmentPumpingUnit"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitSheavesDiametersMotorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitBeltsNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitBeltsNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitBeltsNumber' in table 'EquipmentPumpingUnit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitBeltsNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitBeltsLength() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitBeltsLengthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitBeltsLength' in table 'EquipmentPumpingUnit' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitBeltsLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitGearBoxRatio() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitGearBoxRatioColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitGearBoxRatio' in table 'EquipmentPumpingUnit' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitGearBoxRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitPumpDepth() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitPumpDepthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitPumpDepth' in table 'EquipmentPumpingUnit' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitPumpDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitPumpDiameter() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitPumpDiameterColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitPumpDiameter' in table 'EquipmentPumpingUnit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitPumpDiameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitStrokeLength() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitStrokeLengthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitStrokeLength' in table 'EquipmentPumpingUnit' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitStrokeLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitAPIRodDesignation() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitAPIRodDesignationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitAPIRodDesignation' in table 'EquipmentPumpingUnit' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitAPIRodDesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitStrokePerMin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitStrokePerMinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitStrokePerMin' in table 'EquipmentPumpingUnit' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitStrokePerMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitTubingAnchor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitTubingAnchorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitTubingAnchor' in table 'EquipmentPumpingUnit' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitTubingAnchorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitRodType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitRodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitRodType' in table 'EquipmentPumpingUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitRodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitNotes' in table 'EquipmentPumpingUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.ModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified' in table 'EquipmentPumpingUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'EquipmentPumpingUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDriverType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDriverType' in table 'EquipmentPumpingUnit' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDriverMake() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverMakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDriverMake' in table 'EquipmentPumpingUnit' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverMakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDriverModel() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDriverModel' in table 'EquipmentPumpingUnit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDriverHP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverHPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDriverHP' in table 'EquipmentPumpingUnit' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverHPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDriverMaxRPM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverMaxRPMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDriverMaxRPM' in table 'EquipmentPumpingUnit' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverMaxRPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDriverFuelRate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverFuelRateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDriverFuelRate' in table 'EquipmentPumpingUnit' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverFuelRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDriverLastOilChange() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverLastOilChangeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDriverLastOilChange' in table 'EquipmentPumpingUnit' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverLastOilChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDriverLastOverhaul() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverLastOverhaulColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDriverLastOverhaul' in table 'EquipmentPumpingUnit' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverLastOverhaulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDriverLastOilChangeHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverLastOilChangeHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDriverLastOilChangeHours' in table 'EquipmentPumpingUn"& _ 
                            "it' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverLastOilChangeHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitDriverLastOverhaulHours() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverLastOverhaulHoursColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitDriverLastOverhaulHours' in table 'EquipmentPumpingUnit"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitDriverLastOverhaulHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitTubingSize() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitTubingSizeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitTubingSize' in table 'EquipmentPumpingUnit' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitTubingSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitBeltType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitBeltTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitBeltType' in table 'EquipmentPumpingUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitBeltTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PumpingUnitFuelBasis() As String
            Get
                Try 
                    Return CType(Me(Me.tableEquipmentPumpingUnit.PumpingUnitFuelBasisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PumpingUnitFuelBasis' in table 'EquipmentPumpingUnit' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipmentPumpingUnit.PumpingUnitFuelBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaseRow() As LeaseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("rel_Lease_EquipmentPumpingUnit")),LeaseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("rel_Lease_EquipmentPumpingUnit"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPumpingUnitMakeNull() As Boolean
            Return Me.IsNull(Me.tableEquipmentPumpingUnit.PumpingUnitMakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPumpingUnitMakeNull()
            Me(Me.tableEquipmentPumpingUnit.PumpingUnitMakeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
