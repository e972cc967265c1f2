<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataViewer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataViewer))
        Me.grdDaily = New DevExpress.XtraGrid.GridControl()
        Me.Daily2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPumperPal1 = New WinPumperPal_DataAccessPkg.dsPumperPal()
        Me.gvDaily = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colLease = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGasProduction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOilProduction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaterProduction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoursProduced = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalesTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChokeSize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTubingPressure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCasingPressure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLinePressure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComments = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOilStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOilSales = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaterStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaterDisposition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProducingMethod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShutInPressure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShutInHours = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheckMeterGasProduction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheckOilProduction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheckWaterProduction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGasPlateSize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGasChartType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGasCoefficient = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGasCum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGasTemperature = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGasDifferential = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReason1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReason2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModified = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDownTimeHours = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaterDrawoff = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOilAdjustment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOilTransferOn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaterTransferOn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTestDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatusDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProcessingStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProcessingMessage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPropertyNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Monthly2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LeaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtProcessingMessage = New DevExpress.XtraEditors.MemoEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSendRoute = New System.Windows.Forms.Button()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.chkOnlyErrorAndNoData = New System.Windows.Forms.CheckBox()
        Me.cboLease = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblLease = New System.Windows.Forms.Label()
        Me.rg = New DevExpress.XtraEditors.RadioGroup()
        Me.rg2 = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.grdDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Daily2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPumperPal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Monthly2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProcessingMessage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLease.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rg2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdDaily
        '
        Me.grdDaily.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDaily.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdDaily.DataSource = Me.Daily2BindingSource
        '
        '
        '
        Me.grdDaily.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdDaily.Location = New System.Drawing.Point(21, 56)
        Me.grdDaily.LookAndFeel.SkinName = "Office 2007 Black"
        Me.grdDaily.MainView = Me.gvDaily
        Me.grdDaily.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grdDaily.Name = "grdDaily"
        Me.grdDaily.Size = New System.Drawing.Size(1068, 475)
        Me.grdDaily.TabIndex = 0
        Me.grdDaily.TabStop = False
        Me.grdDaily.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDaily})
        '
        'Daily2BindingSource
        '
        Me.Daily2BindingSource.DataMember = "Daily"
        Me.Daily2BindingSource.DataSource = Me.DsPumperPal1
        '
        'DsPumperPal1
        '
        Me.DsPumperPal1.DataSetName = "dsPumperPal"
        Me.DsPumperPal1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvDaily
        '
        Me.gvDaily.Appearance.Empty.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.gvDaily.Appearance.Empty.Options.UseBackColor = True
        Me.gvDaily.Appearance.EvenRow.BackColor = System.Drawing.Color.Cyan
        Me.gvDaily.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvDaily.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvDaily.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvDaily.Appearance.HorzLine.ForeColor = System.Drawing.Color.Transparent
        Me.gvDaily.Appearance.HorzLine.Options.UseForeColor = True
        Me.gvDaily.Appearance.RowSeparator.ForeColor = System.Drawing.Color.Transparent
        Me.gvDaily.Appearance.RowSeparator.Options.UseForeColor = True
        Me.gvDaily.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLease, Me.colDate, Me.colGasProduction, Me.colOilProduction, Me.colWaterProduction, Me.colHoursProduced, Me.colSalesTime, Me.colChokeSize, Me.colTubingPressure, Me.colCasingPressure, Me.colLinePressure, Me.colStatus, Me.colComments, Me.colTankGauge1, Me.colTankGauge2, Me.colTankGauge3, Me.colTankGauge4, Me.colTankGauge5, Me.colTankGauge6, Me.colTankGauge7, Me.colTankGauge8, Me.colTankGauge9, Me.colTankGauge10, Me.colTankGauge11, Me.colTankGauge12, Me.colOilStock, Me.colOilSales, Me.colWaterStock, Me.colWaterDisposition, Me.colProducingMethod, Me.colSource, Me.colShutInPressure, Me.colShutInHours, Me.colCheckMeterGasProduction, Me.colCheckOilProduction, Me.colCheckWaterProduction, Me.colGasPlateSize, Me.colGasChartType, Me.colGasCoefficient, Me.colGasCum, Me.colGasTemperature, Me.colGasDifferential, Me.colReason1, Me.colReason2, Me.colModified, Me.colUser, Me.colDownTimeHours, Me.colWaterDrawoff, Me.colOilAdjustment, Me.colOilTransferOn, Me.colWaterTransferOn, Me.colTestDate, Me.colStatusDate, Me.colProcessingStatus, Me.colProcessingMessage, Me.colPropertyNumber})
        Me.gvDaily.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.gvDaily.GridControl = Me.grdDaily
        Me.gvDaily.Name = "gvDaily"
        Me.gvDaily.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvDaily.OptionsBehavior.Editable = False
        Me.gvDaily.OptionsView.ColumnAutoWidth = False
        Me.gvDaily.OptionsView.EnableAppearanceEvenRow = True
        Me.gvDaily.OptionsView.ShowFooter = True
        Me.gvDaily.OptionsView.ShowGroupPanel = False
        '
        'colLease
        '
        Me.colLease.Caption = "Lease"
        Me.colLease.FieldName = "LeaseName"
        Me.colLease.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colLease.GroupFormat.FormatString = "Total"
        Me.colLease.Name = "colLease"
        Me.colLease.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "colLease", "Totals")})
        Me.colLease.Visible = True
        Me.colLease.VisibleIndex = 0
        Me.colLease.Width = 200
        '
        'colDate
        '
        Me.colDate.Caption = "Date"
        Me.colDate.DisplayFormat.FormatString = "MM/dd"
        Me.colDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colDate.FieldName = "Date"
        Me.colDate.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 1
        Me.colDate.Width = 58
        '
        'colGasProduction
        '
        Me.colGasProduction.Caption = "Gas"
        Me.colGasProduction.DisplayFormat.FormatString = "n0"
        Me.colGasProduction.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasProduction.FieldName = "GasProduction"
        Me.colGasProduction.GroupFormat.FormatString = "n0"
        Me.colGasProduction.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasProduction.Name = "colGasProduction"
        Me.colGasProduction.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GasProduction", "{0:n0}")})
        Me.colGasProduction.Visible = True
        Me.colGasProduction.VisibleIndex = 2
        Me.colGasProduction.Width = 57
        '
        'colOilProduction
        '
        Me.colOilProduction.Caption = "Oil"
        Me.colOilProduction.DisplayFormat.FormatString = "n1"
        Me.colOilProduction.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOilProduction.FieldName = "OilProduction"
        Me.colOilProduction.Name = "colOilProduction"
        Me.colOilProduction.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OilProduction", "{0:n1}")})
        Me.colOilProduction.Visible = True
        Me.colOilProduction.VisibleIndex = 3
        Me.colOilProduction.Width = 50
        '
        'colWaterProduction
        '
        Me.colWaterProduction.Caption = "Wtr"
        Me.colWaterProduction.DisplayFormat.FormatString = "n0"
        Me.colWaterProduction.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWaterProduction.FieldName = "WaterProduction"
        Me.colWaterProduction.Name = "colWaterProduction"
        Me.colWaterProduction.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "WaterProduction", "{0:n0}")})
        Me.colWaterProduction.Visible = True
        Me.colWaterProduction.VisibleIndex = 4
        Me.colWaterProduction.Width = 50
        '
        'colHoursProduced
        '
        Me.colHoursProduced.Caption = "Hrs"
        Me.colHoursProduced.DisplayFormat.FormatString = "n1"
        Me.colHoursProduced.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHoursProduced.FieldName = "HoursProduced"
        Me.colHoursProduced.Name = "colHoursProduced"
        Me.colHoursProduced.OptionsColumn.AllowEdit = False
        Me.colHoursProduced.OptionsColumn.FixedWidth = True
        Me.colHoursProduced.Visible = True
        Me.colHoursProduced.VisibleIndex = 5
        Me.colHoursProduced.Width = 39
        '
        'colSalesTime
        '
        Me.colSalesTime.Caption = "St"
        Me.colSalesTime.DisplayFormat.FormatString = "n1"
        Me.colSalesTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSalesTime.FieldName = "SalesTime"
        Me.colSalesTime.Name = "colSalesTime"
        Me.colSalesTime.Visible = True
        Me.colSalesTime.VisibleIndex = 6
        Me.colSalesTime.Width = 50
        '
        'colChokeSize
        '
        Me.colChokeSize.Caption = "Chk"
        Me.colChokeSize.DisplayFormat.FormatString = "n0"
        Me.colChokeSize.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colChokeSize.FieldName = "ChokeSize"
        Me.colChokeSize.Name = "colChokeSize"
        Me.colChokeSize.Visible = True
        Me.colChokeSize.VisibleIndex = 7
        Me.colChokeSize.Width = 50
        '
        'colTubingPressure
        '
        Me.colTubingPressure.Caption = "Tbg"
        Me.colTubingPressure.DisplayFormat.FormatString = "n0"
        Me.colTubingPressure.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTubingPressure.FieldName = "TubingPressure"
        Me.colTubingPressure.Name = "colTubingPressure"
        Me.colTubingPressure.Visible = True
        Me.colTubingPressure.VisibleIndex = 8
        Me.colTubingPressure.Width = 50
        '
        'colCasingPressure
        '
        Me.colCasingPressure.Caption = "Csg"
        Me.colCasingPressure.DisplayFormat.FormatString = "n0"
        Me.colCasingPressure.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCasingPressure.FieldName = "CasingPressure"
        Me.colCasingPressure.Name = "colCasingPressure"
        Me.colCasingPressure.Visible = True
        Me.colCasingPressure.VisibleIndex = 9
        Me.colCasingPressure.Width = 50
        '
        'colLinePressure
        '
        Me.colLinePressure.Caption = "Lp"
        Me.colLinePressure.DisplayFormat.FormatString = "n0"
        Me.colLinePressure.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLinePressure.FieldName = "LinePressure"
        Me.colLinePressure.Name = "colLinePressure"
        Me.colLinePressure.Visible = True
        Me.colLinePressure.VisibleIndex = 10
        Me.colLinePressure.Width = 50
        '
        'colStatus
        '
        Me.colStatus.Caption = "Status"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 12
        Me.colStatus.Width = 59
        '
        'colComments
        '
        Me.colComments.Caption = "Comments"
        Me.colComments.FieldName = "Comments"
        Me.colComments.Name = "colComments"
        Me.colComments.Visible = True
        Me.colComments.VisibleIndex = 11
        Me.colComments.Width = 142
        '
        'colTankGauge1
        '
        Me.colTankGauge1.Caption = "Tank #1"
        Me.colTankGauge1.FieldName = "TankGauge1"
        Me.colTankGauge1.Name = "colTankGauge1"
        Me.colTankGauge1.Visible = True
        Me.colTankGauge1.VisibleIndex = 13
        Me.colTankGauge1.Width = 80
        '
        'colTankGauge2
        '
        Me.colTankGauge2.Caption = "Tank #2"
        Me.colTankGauge2.FieldName = "TankGauge2"
        Me.colTankGauge2.Name = "colTankGauge2"
        Me.colTankGauge2.Visible = True
        Me.colTankGauge2.VisibleIndex = 14
        Me.colTankGauge2.Width = 80
        '
        'colTankGauge3
        '
        Me.colTankGauge3.Caption = "Tank #3"
        Me.colTankGauge3.FieldName = "TankGauge3"
        Me.colTankGauge3.Name = "colTankGauge3"
        Me.colTankGauge3.Visible = True
        Me.colTankGauge3.VisibleIndex = 15
        Me.colTankGauge3.Width = 80
        '
        'colTankGauge4
        '
        Me.colTankGauge4.Caption = "Tank #4"
        Me.colTankGauge4.FieldName = "TankGauge4"
        Me.colTankGauge4.Name = "colTankGauge4"
        Me.colTankGauge4.Visible = True
        Me.colTankGauge4.VisibleIndex = 16
        Me.colTankGauge4.Width = 80
        '
        'colTankGauge5
        '
        Me.colTankGauge5.Caption = "Tank #5"
        Me.colTankGauge5.FieldName = "TankGauge5"
        Me.colTankGauge5.Name = "colTankGauge5"
        Me.colTankGauge5.Width = 80
        '
        'colTankGauge6
        '
        Me.colTankGauge6.Caption = "Tank #6"
        Me.colTankGauge6.FieldName = "TankGauge6"
        Me.colTankGauge6.Name = "colTankGauge6"
        Me.colTankGauge6.Width = 80
        '
        'colTankGauge7
        '
        Me.colTankGauge7.Caption = "Tank #7"
        Me.colTankGauge7.FieldName = "TankGauge7"
        Me.colTankGauge7.Name = "colTankGauge7"
        Me.colTankGauge7.Width = 80
        '
        'colTankGauge8
        '
        Me.colTankGauge8.Caption = "Tank #8"
        Me.colTankGauge8.FieldName = "TankGauge8"
        Me.colTankGauge8.Name = "colTankGauge8"
        Me.colTankGauge8.Width = 80
        '
        'colTankGauge9
        '
        Me.colTankGauge9.Caption = "Tank #9"
        Me.colTankGauge9.FieldName = "TankGauge9"
        Me.colTankGauge9.Name = "colTankGauge9"
        Me.colTankGauge9.Width = 80
        '
        'colTankGauge10
        '
        Me.colTankGauge10.Caption = "Tank #10"
        Me.colTankGauge10.FieldName = "TankGauge10"
        Me.colTankGauge10.Name = "colTankGauge10"
        Me.colTankGauge10.Width = 80
        '
        'colTankGauge11
        '
        Me.colTankGauge11.Caption = "Tank #11"
        Me.colTankGauge11.FieldName = "TankGauge11"
        Me.colTankGauge11.Name = "colTankGauge11"
        Me.colTankGauge11.Width = 80
        '
        'colTankGauge12
        '
        Me.colTankGauge12.Caption = "Tank #12"
        Me.colTankGauge12.FieldName = "TankGauge12"
        Me.colTankGauge12.Name = "colTankGauge12"
        Me.colTankGauge12.Width = 80
        '
        'colOilStock
        '
        Me.colOilStock.Caption = "Oil Stk"
        Me.colOilStock.DisplayFormat.FormatString = "n1"
        Me.colOilStock.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOilStock.FieldName = "OilStock"
        Me.colOilStock.Name = "colOilStock"
        Me.colOilStock.Visible = True
        Me.colOilStock.VisibleIndex = 17
        Me.colOilStock.Width = 54
        '
        'colOilSales
        '
        Me.colOilSales.Caption = "Oil Sales"
        Me.colOilSales.DisplayFormat.FormatString = "n1"
        Me.colOilSales.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOilSales.FieldName = "OilSales"
        Me.colOilSales.Name = "colOilSales"
        Me.colOilSales.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OilSales", "{0:n1}")})
        Me.colOilSales.Visible = True
        Me.colOilSales.VisibleIndex = 18
        Me.colOilSales.Width = 62
        '
        'colWaterStock
        '
        Me.colWaterStock.Caption = "Wtr Stk"
        Me.colWaterStock.DisplayFormat.FormatString = "n0"
        Me.colWaterStock.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWaterStock.FieldName = "WaterStock"
        Me.colWaterStock.Name = "colWaterStock"
        Me.colWaterStock.Visible = True
        Me.colWaterStock.VisibleIndex = 19
        Me.colWaterStock.Width = 64
        '
        'colWaterDisposition
        '
        Me.colWaterDisposition.Caption = "Wtr Disp"
        Me.colWaterDisposition.DisplayFormat.FormatString = "n0"
        Me.colWaterDisposition.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWaterDisposition.FieldName = "WaterDisposition"
        Me.colWaterDisposition.Name = "colWaterDisposition"
        Me.colWaterDisposition.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "WaterDisposition", "{0:n0}")})
        Me.colWaterDisposition.Visible = True
        Me.colWaterDisposition.VisibleIndex = 20
        Me.colWaterDisposition.Width = 67
        '
        'colProducingMethod
        '
        Me.colProducingMethod.Caption = "Prod Meth"
        Me.colProducingMethod.FieldName = "ProducingMethod"
        Me.colProducingMethod.Name = "colProducingMethod"
        Me.colProducingMethod.Visible = True
        Me.colProducingMethod.VisibleIndex = 21
        Me.colProducingMethod.Width = 71
        '
        'colSource
        '
        Me.colSource.Caption = "Source"
        Me.colSource.FieldName = "Source"
        Me.colSource.Name = "colSource"
        Me.colSource.Visible = True
        Me.colSource.VisibleIndex = 22
        Me.colSource.Width = 78
        '
        'colShutInPressure
        '
        Me.colShutInPressure.Caption = "Sip"
        Me.colShutInPressure.DisplayFormat.FormatString = "n0"
        Me.colShutInPressure.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colShutInPressure.FieldName = "ShutInPressure"
        Me.colShutInPressure.Name = "colShutInPressure"
        Me.colShutInPressure.Visible = True
        Me.colShutInPressure.VisibleIndex = 23
        Me.colShutInPressure.Width = 50
        '
        'colShutInHours
        '
        Me.colShutInHours.Caption = "Si hrs"
        Me.colShutInHours.DisplayFormat.FormatString = "n1"
        Me.colShutInHours.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colShutInHours.FieldName = "ShutInHours"
        Me.colShutInHours.Name = "colShutInHours"
        Me.colShutInHours.Visible = True
        Me.colShutInHours.VisibleIndex = 24
        Me.colShutInHours.Width = 50
        '
        'colCheckMeterGasProduction
        '
        Me.colCheckMeterGasProduction.Caption = "Gas Ck"
        Me.colCheckMeterGasProduction.DisplayFormat.FormatString = "n0"
        Me.colCheckMeterGasProduction.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCheckMeterGasProduction.FieldName = "CheckMeterGasProduction"
        Me.colCheckMeterGasProduction.Name = "colCheckMeterGasProduction"
        Me.colCheckMeterGasProduction.Width = 58
        '
        'colCheckOilProduction
        '
        Me.colCheckOilProduction.Caption = "Oil Ck"
        Me.colCheckOilProduction.DisplayFormat.FormatString = "n0"
        Me.colCheckOilProduction.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCheckOilProduction.FieldName = "CheckOilProduction"
        Me.colCheckOilProduction.Name = "colCheckOilProduction"
        Me.colCheckOilProduction.Width = 50
        '
        'colCheckWaterProduction
        '
        Me.colCheckWaterProduction.Caption = "Wtr Ck"
        Me.colCheckWaterProduction.DisplayFormat.FormatString = "n0"
        Me.colCheckWaterProduction.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCheckWaterProduction.FieldName = "CheckWaterProduction"
        Me.colCheckWaterProduction.Name = "colCheckWaterProduction"
        Me.colCheckWaterProduction.Width = 60
        '
        'colGasPlateSize
        '
        Me.colGasPlateSize.Caption = "Plate"
        Me.colGasPlateSize.DisplayFormat.FormatString = "n3"
        Me.colGasPlateSize.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasPlateSize.FieldName = "GasPlateSize"
        Me.colGasPlateSize.Name = "colGasPlateSize"
        Me.colGasPlateSize.Visible = True
        Me.colGasPlateSize.VisibleIndex = 25
        Me.colGasPlateSize.Width = 50
        '
        'colGasChartType
        '
        Me.colGasChartType.Caption = "Chart"
        Me.colGasChartType.FieldName = "GasChartType"
        Me.colGasChartType.Name = "colGasChartType"
        Me.colGasChartType.Visible = True
        Me.colGasChartType.VisibleIndex = 26
        Me.colGasChartType.Width = 50
        '
        'colGasCoefficient
        '
        Me.colGasCoefficient.Caption = "Coef"
        Me.colGasCoefficient.DisplayFormat.FormatString = "n3"
        Me.colGasCoefficient.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasCoefficient.FieldName = "GasCoefficient"
        Me.colGasCoefficient.Name = "colGasCoefficient"
        Me.colGasCoefficient.Visible = True
        Me.colGasCoefficient.VisibleIndex = 27
        Me.colGasCoefficient.Width = 50
        '
        'colGasCum
        '
        Me.colGasCum.Caption = "Gas Cum"
        Me.colGasCum.DisplayFormat.FormatString = "n0"
        Me.colGasCum.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasCum.FieldName = "GasCum"
        Me.colGasCum.Name = "colGasCum"
        Me.colGasCum.Visible = True
        Me.colGasCum.VisibleIndex = 28
        Me.colGasCum.Width = 50
        '
        'colGasTemperature
        '
        Me.colGasTemperature.Caption = "Temp"
        Me.colGasTemperature.DisplayFormat.FormatString = "n1"
        Me.colGasTemperature.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasTemperature.FieldName = "GasTemperature"
        Me.colGasTemperature.Name = "colGasTemperature"
        Me.colGasTemperature.Visible = True
        Me.colGasTemperature.VisibleIndex = 29
        Me.colGasTemperature.Width = 50
        '
        'colGasDifferential
        '
        Me.colGasDifferential.Caption = "Diff"
        Me.colGasDifferential.DisplayFormat.FormatString = "n2"
        Me.colGasDifferential.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasDifferential.FieldName = "GasDifferential"
        Me.colGasDifferential.Name = "colGasDifferential"
        Me.colGasDifferential.Visible = True
        Me.colGasDifferential.VisibleIndex = 30
        Me.colGasDifferential.Width = 50
        '
        'colReason1
        '
        Me.colReason1.Caption = "Reason1"
        Me.colReason1.FieldName = "Reason1"
        Me.colReason1.Name = "colReason1"
        Me.colReason1.Width = 50
        '
        'colReason2
        '
        Me.colReason2.Caption = "Reason2"
        Me.colReason2.FieldName = "Reason2"
        Me.colReason2.Name = "colReason2"
        Me.colReason2.Width = 50
        '
        'colModified
        '
        Me.colModified.Caption = "Modified"
        Me.colModified.FieldName = "Modified"
        Me.colModified.Name = "colModified"
        Me.colModified.Width = 50
        '
        'colUser
        '
        Me.colUser.Caption = "User"
        Me.colUser.FieldName = "User"
        Me.colUser.Name = "colUser"
        Me.colUser.Width = 50
        '
        'colDownTimeHours
        '
        Me.colDownTimeHours.Caption = "Dt"
        Me.colDownTimeHours.DisplayFormat.FormatString = "n1"
        Me.colDownTimeHours.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDownTimeHours.FieldName = "DownTimeHours"
        Me.colDownTimeHours.Name = "colDownTimeHours"
        Me.colDownTimeHours.OptionsColumn.ReadOnly = True
        Me.colDownTimeHours.Width = 50
        '
        'colWaterDrawoff
        '
        Me.colWaterDrawoff.Caption = "Drawoff"
        Me.colWaterDrawoff.DisplayFormat.FormatString = "n1"
        Me.colWaterDrawoff.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWaterDrawoff.FieldName = "WaterDrawoff"
        Me.colWaterDrawoff.Name = "colWaterDrawoff"
        Me.colWaterDrawoff.Visible = True
        Me.colWaterDrawoff.VisibleIndex = 31
        Me.colWaterDrawoff.Width = 61
        '
        'colOilAdjustment
        '
        Me.colOilAdjustment.Caption = "Oil Adj"
        Me.colOilAdjustment.DisplayFormat.FormatString = "n1"
        Me.colOilAdjustment.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOilAdjustment.FieldName = "OilAdjustment"
        Me.colOilAdjustment.Name = "colOilAdjustment"
        Me.colOilAdjustment.Visible = True
        Me.colOilAdjustment.VisibleIndex = 32
        Me.colOilAdjustment.Width = 66
        '
        'colOilTransferOn
        '
        Me.colOilTransferOn.Caption = "Oil TO"
        Me.colOilTransferOn.DisplayFormat.FormatString = "n1"
        Me.colOilTransferOn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOilTransferOn.FieldName = "OilTransferOn"
        Me.colOilTransferOn.Name = "colOilTransferOn"
        Me.colOilTransferOn.Visible = True
        Me.colOilTransferOn.VisibleIndex = 33
        Me.colOilTransferOn.Width = 62
        '
        'colWaterTransferOn
        '
        Me.colWaterTransferOn.Caption = "Wtr TO"
        Me.colWaterTransferOn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWaterTransferOn.FieldName = "WaterTransferOn"
        Me.colWaterTransferOn.Name = "colWaterTransferOn"
        Me.colWaterTransferOn.Visible = True
        Me.colWaterTransferOn.VisibleIndex = 34
        Me.colWaterTransferOn.Width = 63
        '
        'colTestDate
        '
        Me.colTestDate.Caption = "TestDate"
        Me.colTestDate.DisplayFormat.FormatString = "MM/dd/yy"
        Me.colTestDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colTestDate.FieldName = "TestDate"
        Me.colTestDate.Name = "colTestDate"
        Me.colTestDate.Width = 50
        '
        'colStatusDate
        '
        Me.colStatusDate.Caption = "StatusDate"
        Me.colStatusDate.DisplayFormat.FormatString = "MM/dd/yy"
        Me.colStatusDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colStatusDate.FieldName = "StatusDate"
        Me.colStatusDate.Name = "colStatusDate"
        Me.colStatusDate.Width = 50
        '
        'colProcessingStatus
        '
        Me.colProcessingStatus.Caption = "ProcessingStatus"
        Me.colProcessingStatus.FieldName = "ProcessingStatus"
        Me.colProcessingStatus.Name = "colProcessingStatus"
        Me.colProcessingStatus.Width = 50
        '
        'colProcessingMessage
        '
        Me.colProcessingMessage.Caption = "ProcessingMessage"
        Me.colProcessingMessage.FieldName = "ProcessingMessage"
        Me.colProcessingMessage.Name = "colProcessingMessage"
        Me.colProcessingMessage.Width = 50
        '
        'colPropertyNumber
        '
        Me.colPropertyNumber.Caption = "Prop No"
        Me.colPropertyNumber.FieldName = "PropertyNumber"
        Me.colPropertyNumber.Name = "colPropertyNumber"
        Me.colPropertyNumber.Visible = True
        Me.colPropertyNumber.VisibleIndex = 35
        '
        'Monthly2BindingSource
        '
        Me.Monthly2BindingSource.DataMember = "Monthly"
        Me.Monthly2BindingSource.DataSource = Me.DsPumperPal1
        '
        'LeaseBindingSource
        '
        Me.LeaseBindingSource.DataMember = "Lease"
        Me.LeaseBindingSource.DataSource = Me.DsPumperPal1
        '
        'txtProcessingMessage
        '
        Me.txtProcessingMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProcessingMessage.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.Daily2BindingSource, "ProcessingMessage", True))
        Me.txtProcessingMessage.EditValue = ""
        Me.txtProcessingMessage.Location = New System.Drawing.Point(21, 569)
        Me.txtProcessingMessage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtProcessingMessage.Name = "txtProcessingMessage"
        Me.txtProcessingMessage.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtProcessingMessage.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.txtProcessingMessage.Properties.Appearance.Options.UseBackColor = True
        Me.txtProcessingMessage.Properties.Appearance.Options.UseForeColor = True
        Me.txtProcessingMessage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtProcessingMessage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtProcessingMessage.Size = New System.Drawing.Size(794, 88)
        Me.txtProcessingMessage.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 539)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Validation Errors:"
        '
        'btnSendRoute
        '
        Me.btnSendRoute.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSendRoute.Location = New System.Drawing.Point(978, 614)
        Me.btnSendRoute.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSendRoute.Name = "btnSendRoute"
        Me.btnSendRoute.Size = New System.Drawing.Size(111, 39)
        Me.btnSendRoute.TabIndex = 4
        Me.btnSendRoute.Text = "&Send Data"
        Me.btnSendRoute.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Location = New System.Drawing.Point(835, 614)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(111, 39)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "&Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'chkOnlyErrorAndNoData
        '
        Me.chkOnlyErrorAndNoData.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkOnlyErrorAndNoData.Location = New System.Drawing.Point(846, 572)
        Me.chkOnlyErrorAndNoData.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkOnlyErrorAndNoData.Name = "chkOnlyErrorAndNoData"
        Me.chkOnlyErrorAndNoData.Size = New System.Drawing.Size(222, 26)
        Me.chkOnlyErrorAndNoData.TabIndex = 5
        Me.chkOnlyErrorAndNoData.Text = "only Errors and No Data"
        Me.chkOnlyErrorAndNoData.UseVisualStyleBackColor = True
        '
        'cboLease
        '
        Me.cboLease.EditValue = ""
        Me.cboLease.EnterMoveNextControl = True
        Me.cboLease.Location = New System.Drawing.Point(108, 18)
        Me.cboLease.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboLease.Name = "cboLease"
        Me.cboLease.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLease.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LeaseName", "Lease", 200, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SortOrder", "Order", 61, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PropertyNumber", "Prop No", 105, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Field", "Field", 32, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Location", "Location", 50, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("County", "County", 45, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("State", "State", 36, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Zone", "Zone", 34, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Operator", "Operator", 54, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("OilPurchaser", "Oil Purchaser", 73, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GasPurchaser", "Gas Purchaser", 79, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ProducingMethod", "Producing Method", 96, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Status", "Status", 41, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Directions", "Directions", 57, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CentralLease", "Central Lease", 76, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SpecificGravity", "Specific Gravity", 84, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MolePctN2", "Mole Pct N2", 66, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MolePctCO2", "Mole Pct CO2", 74, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MolePctH2S", "Mole Pct H2S", 72, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("BTU", "BTU", 29, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LeaseNotes", "Lease Notes", 69, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PumperNo", "Pumper No", 62, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Modified", "Modified", 50, DevExpress.Utils.FormatType.DateTime, "M/d/yyyy", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("User", "User", 32, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IsActive", "Is Active", 52, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboLease.Properties.DisplayMember = "LeaseName"
        Me.cboLease.Properties.DropDownRows = 35
        Me.cboLease.Properties.HotTrackItems = False
        Me.cboLease.Properties.ImmediatePopup = True
        Me.cboLease.Properties.NullText = ""
        Me.cboLease.Properties.PopupWidth = 350
        Me.cboLease.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cboLease.Properties.ValueMember = "PropertyNumber"
        Me.cboLease.Size = New System.Drawing.Size(372, 26)
        Me.cboLease.TabIndex = 7
        Me.cboLease.TabStop = False
        Me.cboLease.ToolTip = "Press F12 to select a different lease. The lease will be looked up as you type t" & _
    "he name.  The up and down arrow keys can also be used.  Press enter to open the " & _
    "lease."
        Me.cboLease.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.cboLease.Visible = False
        '
        'lblLease
        '
        Me.lblLease.Location = New System.Drawing.Point(22, 15)
        Me.lblLease.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLease.Name = "lblLease"
        Me.lblLease.Size = New System.Drawing.Size(75, 34)
        Me.lblLease.TabIndex = 6
        Me.lblLease.Text = "Lease:"
        Me.lblLease.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblLease.Visible = False
        '
        'rg
        '
        Me.rg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rg.Location = New System.Drawing.Point(592, 14)
        Me.rg.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rg.Name = "rg"
        Me.rg.Properties.Appearance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rg.Properties.Appearance.Options.UseBackColor = True
        Me.rg.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.rg.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "&Daily"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "&Monthly")})
        Me.rg.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.rg.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rg.Size = New System.Drawing.Size(237, 30)
        Me.rg.TabIndex = 9
        '
        'rg2
        '
        Me.rg2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rg2.Location = New System.Drawing.Point(857, 15)
        Me.rg2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rg2.Name = "rg2"
        Me.rg2.Properties.Appearance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rg2.Properties.Appearance.Options.UseBackColor = True
        Me.rg2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.rg2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "&Leases"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "&Wells")})
        Me.rg2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.rg2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.rg2.Size = New System.Drawing.Size(227, 30)
        Me.rg2.TabIndex = 10
        '
        'frmDataViewer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1112, 668)
        Me.Controls.Add(Me.rg2)
        Me.Controls.Add(Me.rg)
        Me.Controls.Add(Me.cboLease)
        Me.Controls.Add(Me.lblLease)
        Me.Controls.Add(Me.chkOnlyErrorAndNoData)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.btnSendRoute)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtProcessingMessage)
        Me.Controls.Add(Me.grdDaily)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmDataViewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dfrmDataViewer"
        CType(Me.grdDaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Daily2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPumperPal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Monthly2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProcessingMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLease.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rg2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents DailyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grdDaily As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDaily As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsPumperPal1 As WinPumperPal_DataAccessPkg.dsPumperPal
    Friend WithEvents Daily2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LeaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtProcessingMessage As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSendRoute As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents chkOnlyErrorAndNoData As System.Windows.Forms.CheckBox
    Friend WithEvents cboLease As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblLease As System.Windows.Forms.Label
    Friend WithEvents rg As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Monthly2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colPropertyNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGasProduction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOilProduction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWaterProduction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOilSales As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWaterDisposition As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOilAdjustment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOilTransferOn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModified As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProcessingStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProcessingMessage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLease As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHoursProduced As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSalesTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChokeSize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTubingPressure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCasingPressure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLinePressure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComments As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTankGauge1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTankGauge2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTankGauge3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTankGauge4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTankGauge5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTankGauge6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTankGauge7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTankGauge8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTankGauge9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTankGauge10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTankGauge11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTankGauge12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOilStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWaterStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProducingMethod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShutInPressure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShutInHours As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCheckMeterGasProduction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCheckOilProduction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCheckWaterProduction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGasPlateSize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGasChartType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGasCoefficient As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGasCum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGasTemperature As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGasDifferential As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReason1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReason2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDownTimeHours As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWaterDrawoff As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWaterTransferOn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTestDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatusDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rg2 As DevExpress.XtraEditors.RadioGroup
End Class
