<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WinPumperPal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.txtPumpStrokesPerMinute = New System.Windows.Forms.TextBox()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.txtTowerTemperature = New System.Windows.Forms.TextBox()
        Me.txtStillColumnTemperature = New System.Windows.Forms.TextBox()
        Me.txtAmbientTemperature = New System.Windows.Forms.TextBox()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.txtAccumulatorTemperature = New System.Windows.Forms.TextBox()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.txtReboilerTemperature = New System.Windows.Forms.TextBox()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.txtTowerPressure = New System.Windows.Forms.TextBox()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.txtLastOverhaulHours = New System.Windows.Forms.TextBox()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.txtLastOilChangeHours = New System.Windows.Forms.TextBox()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.txtLastOverhaulDate = New System.Windows.Forms.TextBox()
        Me.txtWaterTransferMeterFactor = New System.Windows.Forms.TextBox()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.txtLastOilChangeDate = New System.Windows.Forms.TextBox()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.txtLACTMeterFactor = New System.Windows.Forms.TextBox()
        Me.m_bsContact = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsLeaseCentral = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsLeaseStatus = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsTapTypeLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsGasMeterTypeLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsLeaseStatusLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsTankTypeLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsTankUseLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsCalcMethodLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsEquipmentGasMeterLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsRunTicketTicketTypeLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsStatusLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsCylStage1Type = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsCylStage2Type = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsCylStage3Type = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsWellheadProducingMethod = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsWellheadReason1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsWellheadReason2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyCompressor = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyPlunger = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDehydrator = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyOtherDaily = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyOtherMonthly = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyRunTicketsTankNumberLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyWaterHaulsTankNumberLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsWaterHaulsTicketTypeLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyCompressorMechReason = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyPlungerPreviousOneDay = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyPlungerPreviousTwoDay = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyStatusStatus = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyStatusProducingMethod = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyStatusReason1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyStatusReason2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PumpingUnitNotesMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.dtpPumpingUnitDriverLastOverhaul = New DevExpress.XtraEditors.DateEdit()
        Me.dtpPumpingUnitDriverLastOilChange = New DevExpress.XtraEditors.DateEdit()
        Me.btnSavePumpingUnit = New System.Windows.Forms.Button()
        Me.btnDeletePumpingUnit = New System.Windows.Forms.Button()
        Me.cboEquipmentPumpingUnitDate = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnAddPumpingUnit = New System.Windows.Forms.Button()
        Me.grpPumpingUnitPumpingSpecifications = New System.Windows.Forms.GroupBox()
        Me.btnSaveCompressor = New System.Windows.Forms.Button()
        Me.btnDeleteCompressor = New System.Windows.Forms.Button()
        Me.cboEquipmentCompressorDate = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnAddCompressor = New System.Windows.Forms.Button()
        Me.grpEquipCompressorDriver = New System.Windows.Forms.GroupBox()
        Me.dtpEquipCompressorDriverLastOverhaul = New DevExpress.XtraEditors.DateEdit()
        Me.dtpEquipCompressorDriverLastOilChange = New DevExpress.XtraEditors.DateEdit()
        Me.txtEquipCompressorDriverFuelRate = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipCompressorDriverMaxRPM = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipCompressorDriverHP = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipCompressorDriverModel = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipCompressorDriverMake = New DevExpress.XtraEditors.TextEdit()
        Me.cboEquipCompressorDriverType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.pnlEquipSubPump = New System.Windows.Forms.Panel()
        Me.dtpEquipCompressorLastOverhaul = New DevExpress.XtraEditors.DateEdit()
        Me.dtpEquipCompressorLastOilChange = New DevExpress.XtraEditors.DateEdit()
        Me.cboEquipPumpingUnitFuelBasis = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboEquipCompressorFuelBasis = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnSaveSubPump = New System.Windows.Forms.Button()
        Me.btnDeleteSubPump = New System.Windows.Forms.Button()
        Me.cboEquipmentSubPumpDate = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnAddSubPump = New System.Windows.Forms.Button()
        Me.grpEquipSubPump = New System.Windows.Forms.GroupBox()
        Me.txtSubPumpAmperage = New DevExpress.XtraEditors.TextEdit()
        Me.txtSubPumpHP = New DevExpress.XtraEditors.TextEdit()
        Me.txtSubPumpRequiredSurfaceVoltage = New DevExpress.XtraEditors.TextEdit()
        Me.txtSubPumpSettingDepth = New DevExpress.XtraEditors.TextEdit()
        Me.txtSubPumpNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.txtSubPumpSurfaceEquipment = New DevExpress.XtraEditors.MemoEdit()
        Me.m_txtRunTicketOpenGaugeInch = New DevExpress.XtraEditors.TextEdit()
        Me.cboRunTicketTankNumber = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboActualTicketDate = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtCompFuel = New DevExpress.XtraEditors.TextEdit()
        Me.grpDailyCompressorDriverInfo = New System.Windows.Forms.GroupBox()
        Me.btnCompAutofill = New System.Windows.Forms.Button()
        Me.m_dxErrorProvider = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.txtOpenReading = New DevExpress.XtraEditors.TextEdit()
        Me.txtCloseReading = New DevExpress.XtraEditors.TextEdit()
        Me.txtSubPumpDownholeEquipment = New DevExpress.XtraEditors.MemoEdit()
        Me.btnSaveEquipWell = New System.Windows.Forms.Button()
        Me.btnDeleteEquipWell = New System.Windows.Forms.Button()
        Me.cboEquipmentWellDate = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnAddEquipWell = New System.Windows.Forms.Button()
        Me.WellZoneTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.WellPackerDescMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.WellCasingDescMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.WellTubingDescMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.WellCasingHeadMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.WellTubingHeadMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.WellPerforationsTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.btnSaveEquipNotes = New System.Windows.Forms.Button()
        Me.btnDeleteEquipNotes = New System.Windows.Forms.Button()
        Me.cboEquipmentNotesDate = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnAddEquipNotes = New System.Windows.Forms.Button()
        Me.btnSaveEquipOther = New System.Windows.Forms.Button()
        Me.btnDeleteEquipOther = New System.Windows.Forms.Button()
        Me.cboEquipmentOtherDate = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnAddEquipOther = New System.Windows.Forms.Button()
        Me.OtherTransPumpsMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.OtherTreatersMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.btnCalcPumpEfficiencyWelltest = New System.Windows.Forms.Button()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.lblPumpEfficiency = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.txtEquipGasMeterBTUFactor = New DevExpress.XtraEditors.TextEdit()
        Me.m_bsDailyCompressorCondReason = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboEquipGasMeterCalcType = New System.Windows.Forms.ComboBox()
        Me.lblEquipGasMeterCalcType = New DevExpress.XtraEditors.LabelControl()
        Me.lblBetaRatio2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDailyCompressorLastCompOilChange = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.lblDailyCompressorHp = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.lblDailyCompressorDriverType = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.btnCompOilChange = New System.Windows.Forms.Button()
        Me.btnCompEngineOilChange = New System.Windows.Forms.Button()
        Me.txtCompressorType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtCompressorUnitNo = New DevExpress.XtraEditors.TextEdit()
        Me.pnlEquipCompressorRecipInfo = New System.Windows.Forms.Panel()
        Me.lblDailyCompressorModel = New System.Windows.Forms.Label()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.lblDailyCompressorType = New System.Windows.Forms.Label()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.chkEquipCompressorFuelMetered = New DevExpress.XtraEditors.CheckEdit()
        Me.dtpDailyDehydTime = New DevExpress.XtraEditors.TimeEdit()
        Me.txtDailyDehydComments = New DevExpress.XtraEditors.MemoEdit()
        Me.cboWaterHaulTankNumber = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lTkNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lTktType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lTktNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lOpen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lClose = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lBbls = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TicketTimeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DispositionCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PropertyNumberDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cboCompressorMechReasonDowntimeCode = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboCompressorCondReasonDowntimeCode = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtBetaRatio = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipGasMeterCalcRateMcfd = New DevExpress.XtraEditors.TextEdit()
        Me.rtfEquipGasMeterHelp = New DevExpress.XtraRichEdit.RichEditControl()
        Me.rtfDailyGasMeterHelp = New DevExpress.XtraRichEdit.RichEditControl()
        Me.lblHelp = New System.Windows.Forms.Label()
        Me.pnlDailyGasMeterDisplacement = New System.Windows.Forms.Panel()
        Me.pnlDailyGasMeter = New System.Windows.Forms.Panel()
        Me.pnlDailyGasMeterRoots = New System.Windows.Forms.Panel()
        Me.txtDailyGasMeterDifferentialRoots = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyGasMeterStaticRoots = New DevExpress.XtraEditors.TextEdit()
        Me.lblDailyGasMeterSalesTime = New System.Windows.Forms.Label()
        Me.lblDailyGasMeterSalesTime2 = New System.Windows.Forms.Label()
        Me.lblDailyGasMeterDowntime = New System.Windows.Forms.Label()
        Me.lblDailyGasMeterDowntime2 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.lblInH2O = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.lblDegF = New System.Windows.Forms.Label()
        Me.grpDailyPumpingUnitDriver = New System.Windows.Forms.GroupBox()
        Me.lblPumpingUnitDriverModel = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.lblPumpingUnitDriverHp = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.lblPumpingUnitDriverType = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.lblPumpingUnitDriverLastEngineOilChange = New System.Windows.Forms.Label()
        Me.lblPumpingUnitDriverMake = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.btnPumpingUnitDriverEngineOilChange = New System.Windows.Forms.Button()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.lblDailyGasMeterDowntimeNote = New System.Windows.Forms.Label()
        Me.cboDailyPumpingUnitReason = New DevExpress.XtraEditors.LookUpEdit()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.txtDailyPumpingUnitDowntime = New DevExpress.XtraEditors.TextEdit()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.grpDailyPumpingUnit = New System.Windows.Forms.GroupBox()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.lblDailyPumpingUnitMake = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.lblDailyPumpingUnitDesignation = New System.Windows.Forms.Label()
        Me.lblDailyPumpingUnitSPM = New System.Windows.Forms.Label()
        Me.m_bsDailyRunTicket = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblDailyPumpingUnitSL = New System.Windows.Forms.Label()
        Me.lblDailyPumpingUnitPumpDia = New System.Windows.Forms.Label()
        Me.lblDailyPumpingUnitPumpDepth = New System.Windows.Forms.Label()
        Me.m_bsWellheadPumpingUnitReason = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumpingUnitDriverFuel = New DevExpress.XtraEditors.TextEdit()
        Me.cboStatusStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboStatusProdMethod = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboStatusReason2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboStatusReason1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtCompressorComments = New DevExpress.XtraEditors.MemoEdit()
        Me.txtWelltestComments = New DevExpress.XtraEditors.MemoEdit()
        Me.btnLeasesOrWells = New System.Windows.Forms.Button()
        Me.txtTicketComments = New DevExpress.XtraEditors.TextEdit()
        Me.cboTicketType = New DevExpress.XtraEditors.LookUpEdit()
        Me.tsShowGridTotal = New System.Windows.Forms.ToolStripMenuItem()
        Me.grdRunTickets = New DevExpress.XtraGrid.GridControl()
        Me.gvRunTicket = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTankNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTicketType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTicketNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOpenGauge = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCloseGauge = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBbls = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTicketDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnLeaseAlpha = New System.Windows.Forms.Button()
        Me.tsUnCheckAllLeases = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsHelpDesk = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsEmailSupport = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsChangeRegistration = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnAllWells = New System.Windows.Forms.Button()
        Me.tsAutomaticAutofill = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtSealOff = New DevExpress.XtraEditors.TextEdit()
        Me.DailyTicketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtSealOn = New DevExpress.XtraEditors.TextEdit()
        Me.lblEquipGasMeterNote = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBHP = New DevExpress.XtraEditors.TextEdit()
        Me.lblBHP = New System.Windows.Forms.Label()
        Me.Reason2LookupTableAdapter = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.Reason2LookupTableAdapter()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Reason2LookupTableAdapter1 = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.Reason2LookupTableAdapter()
        Me.rgMeterType = New DevExpress.XtraEditors.RadioGroup()
        Me.m_bsDailyOilMeter = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkDailyOilMeterUseOdometer = New DevExpress.XtraEditors.CheckEdit()
        Me.txtStatusBHP = New DevExpress.XtraEditors.TextEdit()
        Me.lblStatusBHP = New System.Windows.Forms.Label()
        Me.colBHP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tsBackupSpecifyLocation = New System.Windows.Forms.ToolStripMenuItem()
        Me.cboTransporter = New DevExpress.XtraEditors.LookUpEdit()
        Me.m_bsTransporterLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblTransporter = New System.Windows.Forms.Label()
        Me.grpEquipGasMeter2 = New System.Windows.Forms.GroupBox()
        Me.cboEquipGasMeter2Calc = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.cboEquipGasMeter2Use = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cboEquipGasMeter2Type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtEquipGasMeter2Coefficient = New DevExpress.XtraEditors.TextEdit()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.grpGasMeter2 = New System.Windows.Forms.GroupBox()
        Me.lblGasMeter2ChartType = New System.Windows.Forms.Label()
        Me.lblGasMeter2Coefficient = New System.Windows.Forms.Label()
        Me.lblGasMeter2Coefficient2 = New System.Windows.Forms.Label()
        Me.lblGasMeter2ChartType2 = New System.Windows.Forms.Label()
        Me.lblGasMeter2Differential = New System.Windows.Forms.Label()
        Me.lblGasMeter2LinePres = New System.Windows.Forms.Label()
        Me.txtGasMeter2Differential = New DevExpress.XtraEditors.TextEdit()
        Me.txtGasMeter2LinePres = New DevExpress.XtraEditors.TextEdit()
        Me.grpEquipGasMeter3 = New System.Windows.Forms.GroupBox()
        Me.cboEquipGasMeter3Calc = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.cboEquipGasMeter3Use = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.cboEquipGasMeter3Type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtEquipGasMeter3Coefficient = New DevExpress.XtraEditors.TextEdit()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.lblGasMeter2Use = New System.Windows.Forms.Label()
        Me.lblGasMeter2Use2 = New System.Windows.Forms.Label()
        Me.txtGasMeter2Rate = New DevExpress.XtraEditors.TextEdit()
        Me.lblGasMeter2Rate2 = New System.Windows.Forms.Label()
        Me.grpGasMeter3 = New System.Windows.Forms.GroupBox()
        Me.lblGasMeter3Use = New System.Windows.Forms.Label()
        Me.lblGasMeter3Use2 = New System.Windows.Forms.Label()
        Me.txtGasMeter3Rate = New DevExpress.XtraEditors.TextEdit()
        Me.lblGasMeter3Rate2 = New System.Windows.Forms.Label()
        Me.lblGasMeter3ChartType = New System.Windows.Forms.Label()
        Me.lblGasMeter3Coefficient = New System.Windows.Forms.Label()
        Me.lblGasMeter3Coefficient2 = New System.Windows.Forms.Label()
        Me.lblGasMeter3ChartType2 = New System.Windows.Forms.Label()
        Me.lblGasMeter3Differential = New System.Windows.Forms.Label()
        Me.lblGasMeter3LinePres = New System.Windows.Forms.Label()
        Me.txtGasMeter3Differential = New DevExpress.XtraEditors.TextEdit()
        Me.txtGasMeter3LinePres = New DevExpress.XtraEditors.TextEdit()
        Me.pnlTnkGauges = New System.Windows.Forms.Panel()
        Me.pnlLACT = New System.Windows.Forms.Panel()
        Me.txtTktMtrFactor = New DevExpress.XtraEditors.TextEdit()
        Me.m_bsEquipmentGasMeter = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsEquipmentDataCollected = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsEquipmentOther = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsEquipmentTank = New System.Windows.Forms.BindingSource(Me.components)
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CalcVolume = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_txtDailyTankFtBottom10 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.m_txtDailyTankInchTop10 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtTop10 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.m_gbTank9 = New System.Windows.Forms.GroupBox()
        Me.m_lblDailyTankUse9 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankBbl9 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.m_txtDailyTankInchBottom9 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtBottom9 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.m_txtDailyTankInchTop9 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtTop9 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.m_gbTank8 = New System.Windows.Forms.GroupBox()
        Me.m_lblDailyTankUse8 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankBbl8 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.m_txtDailyTankInchBottom8 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtBottom8 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.m_txtDailyTankInchTop8 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtTop8 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.m_bsLeaseSummary = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboLeaseSummary = New DevExpress.XtraEditors.LookUpEdit()
        Me.seGaugeSheetStartDay = New DevExpress.XtraEditors.SpinEdit()
        Me.lblGaugeSheetStartDate = New System.Windows.Forms.Label()
        Me.m_bsCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsPumper = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyWaterHauls = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDailyStatus = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnOptions = New System.Windows.Forms.Button()
        Me.cmOptions = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnAddStatus = New System.Windows.Forms.Button()
        Me.m_bsDailyWellTest = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdWelltest = New DevExpress.XtraGrid.GridControl()
        Me.btnAddWelltest = New System.Windows.Forms.Button()
        Me.txtBw = New DevExpress.XtraEditors.TextEdit()
        Me.txtBo = New DevExpress.XtraEditors.TextEdit()
        Me.txtOilCut = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalFluid = New DevExpress.XtraEditors.TextEdit()
        Me.txtHours = New DevExpress.XtraEditors.TextEdit()
        Me.colTankGauge5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTankGauge12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOilSales = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaterDisposition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProducingMethod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShutInPressure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShutInHours = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheckMeterGasProduction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOilStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaterStock = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.m_pnlWellhead = New System.Windows.Forms.Panel()
        Me.grpWellhead = New System.Windows.Forms.GroupBox()
        Me.txtComment = New DevExpress.XtraEditors.MemoEdit()
        Me.m_txtDailyWellheadDownTime = New DevExpress.XtraEditors.TextEdit()
        Me.txtSIHours = New DevExpress.XtraEditors.TextEdit()
        Me.txtSIPressure = New DevExpress.XtraEditors.TextEdit()
        Me.txtChokeSize = New DevExpress.XtraEditors.TextEdit()
        Me.txtCsgPres = New DevExpress.XtraEditors.TextEdit()
        Me.txtTbgPres = New DevExpress.XtraEditors.TextEdit()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.lblDowntimeReasons = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.lblDowntimeReason2 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.lblDowntimeReason1 = New System.Windows.Forms.Label()
        Me.txtLWTR = New DevExpress.XtraEditors.TextEdit()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.m_pnlRunTickets = New System.Windows.Forms.Panel()
        Me.grpRunTickets = New System.Windows.Forms.GroupBox()
        Me.btnSaveRunTicket = New System.Windows.Forms.Button()
        Me.btnDeleteRunTicket = New System.Windows.Forms.Button()
        Me.btnAddRunTicket = New System.Windows.Forms.Button()
        Me.grpOilMeter = New System.Windows.Forms.GroupBox()
        Me.lblPriorMeterReading = New System.Windows.Forms.Label()
        Me.txtMeterFactor = New DevExpress.XtraEditors.TextEdit()
        Me.txtMeterBbls = New DevExpress.XtraEditors.TextEdit()
        Me.txtMeterReading = New DevExpress.XtraEditors.TextEdit()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.grpTicketDetails = New System.Windows.Forms.GroupBox()
        Me.dtpTicketTime = New DevExpress.XtraEditors.TimeEdit()
        Me.txtTicketDate = New System.Windows.Forms.TextBox()
        Me.txtCloseTemp = New DevExpress.XtraEditors.TextEdit()
        Me.txtOpenTemp = New DevExpress.XtraEditors.TextEdit()
        Me.txtObservedTemp = New DevExpress.XtraEditors.TextEdit()
        Me.txtObservedGrav = New DevExpress.XtraEditors.TextEdit()
        Me.txtBSaw = New DevExpress.XtraEditors.TextEdit()
        Me.grpTicket = New System.Windows.Forms.GroupBox()
        Me.txtDispositionCode = New System.Windows.Forms.TextBox()
        Me.txtBblsOil = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtRunTicketCloseGaugeInch = New DevExpress.XtraEditors.TextEdit()
        Me.lblBwpd = New System.Windows.Forms.Label()
        Me.lblBopd = New System.Windows.Forms.Label()
        Me.m_txtRunTicketCloseGaugeFeet = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtRunTicketOpenGaugeFeet = New DevExpress.XtraEditors.TextEdit()
        Me.txtTicketNoRunTicket = New DevExpress.XtraEditors.TextEdit()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.grpWaterHauls = New System.Windows.Forms.GroupBox()
        Me.btnSaveWaterHaul = New System.Windows.Forms.Button()
        Me.btnDeleteWaterHaul = New System.Windows.Forms.Button()
        Me.btnAddWaterHaul = New System.Windows.Forms.Button()
        Me.grpWaterHaulsTicket = New System.Windows.Forms.GroupBox()
        Me.m_txtWaterHaulsOpenGaugeFeet = New DevExpress.XtraEditors.TextEdit()
        Me.txtBblsWater = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtWaterHaulsCloseGaugeInch = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtWaterHaulsCloseGaugeFeet = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtWaterHaulsOpenGaugeInch = New DevExpress.XtraEditors.TextEdit()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.txtTicketNoWaterHaul = New DevExpress.XtraEditors.TextEdit()
        Me.cboWaterTicketType = New System.Windows.Forms.ComboBox()
        Me.grdWaterHauls = New System.Windows.Forms.DataGridView()
        Me.m_pnlPlunger = New System.Windows.Forms.Panel()
        Me.grpPlunger = New System.Windows.Forms.GroupBox()
        Me.lblDatePlunger = New System.Windows.Forms.Label()
        Me.txtBeforeTrip = New DevExpress.XtraEditors.TextEdit()
        Me.txtAfterFlow = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtSalesTime = New DevExpress.XtraEditors.TextEdit()
        Me.cboEquipGasMeterType = New System.Windows.Forms.ComboBox()
        Me.txtEquipGasMeterDiffRange = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipGasMeterLPRange = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipGasMeterPatmAdd = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipGasMeterTempBase = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipGasMeterPresBase = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipGasMeterPlateSize = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipGasMeterTubeDia = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipGasMeterMeterNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipGasMeterCoefficient = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.lblEquipGasMeterTempBase = New DevExpress.XtraEditors.LabelControl()
        Me.lblEquipGasMeterPresBase = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlEquipTanks = New System.Windows.Forms.Panel()
        Me.grdEquipTanks = New System.Windows.Forms.DataGridView()
        Me.pnlEquipOther = New System.Windows.Forms.Panel()
        Me.m_pnlReports = New System.Windows.Forms.Panel()
        Me.grpReports = New System.Windows.Forms.GroupBox()
        Me.cboReportType = New System.Windows.Forms.ComboBox()
        Me.GroupBox45 = New System.Windows.Forms.GroupBox()
        Me.dtpReportMonth = New System.Windows.Forms.DateTimePicker()
        Me.dtpReportEndDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpReportBeginDate = New System.Windows.Forms.DateTimePicker()
        Me.m_lblReportMonth = New System.Windows.Forms.Label()
        Me.m_lblReportEndDate = New System.Windows.Forms.Label()
        Me.m_lblReportBeginDate = New System.Windows.Forms.Label()
        Me.grpReportLeases = New System.Windows.Forms.GroupBox()
        Me.TankNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_txtDailyTankFtTop1 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchTop1 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtBottom1 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchBottom1 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtTop2 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchTop2 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtBottom2 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchBottom2 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchTop3 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtTop3 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchBottom3 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtBottom3 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchTop4 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtTop4 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchBottom4 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtBottom4 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchTop5 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtTop5 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchBottom5 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtBottom5 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchTop6 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtTop6 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchBottom6 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtBottom6 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchTop7 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtTop7 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchBottom7 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtBottom7 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchBottom10 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchTop11 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtTop11 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchBottom11 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtBottom11 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchTop12 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtTop12 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankInchBottom12 = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyTankFtBottom12 = New DevExpress.XtraEditors.TextEdit()
        Me.m_lstReportLeases = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.btnRunReport = New System.Windows.Forms.Button()
        Me.lblReportType = New System.Windows.Forms.Label()
        Me.m_pnlGeneralNotes = New System.Windows.Forms.Panel()
        Me.grpRouteNotes = New System.Windows.Forms.GroupBox()
        Me.txtGeneralNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.m_pnlOptionsPumper = New System.Windows.Forms.Panel()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit70 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPumperMobile = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumperFax = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumperHome = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumperWork = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumperZip = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumperState = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumperCity = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumperAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumperAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumperCompany = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumperPumper = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.m_pnlCompany = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextEdit38 = New DevExpress.XtraEditors.TextEdit()
        Me.txtCity = New DevExpress.XtraEditors.TextEdit()
        Me.txtZipCode = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtCompanyName = New DevExpress.XtraEditors.TextEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.TextEdit68 = New DevExpress.XtraEditors.TextEdit()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextEdit72 = New DevExpress.XtraEditors.TextEdit()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtContactMobileNumber = New DevExpress.XtraEditors.TextEdit()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtContactZipCode = New DevExpress.XtraEditors.TextEdit()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtContactCity = New DevExpress.XtraEditors.TextEdit()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtContactAddress = New DevExpress.XtraEditors.TextEdit()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtFaxNumber = New DevExpress.XtraEditors.TextEdit()
        Me.txtWorkPhone = New DevExpress.XtraEditors.TextEdit()
        Me.txtHomePhone = New DevExpress.XtraEditors.TextEdit()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.m_bnContacts = New System.Windows.Forms.BindingNavigator()
        Me.BindingNavigatorCountItem7 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem7 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem7 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem7 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_bsDailySummary = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblWater = New System.Windows.Forms.Label()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.lblOil = New System.Windows.Forms.Label()
        Me.lblValidation = New System.Windows.Forms.Label()
        Me.[Type] = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CalcMethod = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Use = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TankStrap = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.lblTankPurchNo7 = New System.Windows.Forms.Label()
        Me.tpDailyWaterMeter = New DevExpress.XtraTab.XtraTabPage()
        Me.m_pnlWaterMeter = New System.Windows.Forms.Panel()
        Me.grpWaterMeter = New System.Windows.Forms.GroupBox()
        Me.lblDailyPriorWaterMeterReading = New System.Windows.Forms.Label()
        Me.txtDailyWaterMeterFactor = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyWaterMeterBbls = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyWaterMeterReading = New DevExpress.XtraEditors.TextEdit()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.chkCalcGas = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDailyWaterMeterUseOdometer = New DevExpress.XtraEditors.CheckEdit()
        Me.m_cboxWaterMeter = New System.Windows.Forms.CheckBox()
        Me.lblPurchNo = New System.Windows.Forms.Label()
        Me.lblPurchNo2 = New System.Windows.Forms.Label()
        Me.btnEquipGasMeterCalcCoef = New System.Windows.Forms.Button()
        Me.grpGasProp = New System.Windows.Forms.GroupBox()
        Me.txtEquipGasMeterMolePercentH2S = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipGasMeterMolePercentCO2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipGasMeterMolePercentN2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipGasMeterSpecificGravity = New DevExpress.XtraEditors.TextEdit()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.grpGasMeterFlowCond = New System.Windows.Forms.GroupBox()
        Me.txtEquipGasMeterDiff = New DevExpress.XtraEditors.TextEdit()
        Me.lblEquipGasMeterDiff = New DevExpress.XtraEditors.LabelControl()
        Me.txtEquipGasMeterLinePres = New DevExpress.XtraEditors.TextEdit()
        Me.lblEquipGasMeterLinePres = New DevExpress.XtraEditors.LabelControl()
        Me.txtEquipGasMeterTempAvg = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.lblEquipGasMeterCalcRateMcfd2 = New DevExpress.XtraEditors.LabelControl()
        Me.m_dsWinPumperPal = New WinPumperPal_DataAccessPkg.DSWinPumperPal()
        Me.m_bsDailyLACT = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.m_dtpBeginDate = New System.Windows.Forms.DateTimePicker()
        Me.m_lbEndDate = New System.Windows.Forms.Label()
        Me.m_lbBeginDate = New System.Windows.Forms.Label()
        Me.grpTanks7Thru12 = New System.Windows.Forms.GroupBox()
        Me.gvDaily = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grpEquipWell = New System.Windows.Forms.GroupBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.pnlEquipNotes = New System.Windows.Forms.Panel()
        Me.grpEquipNotes = New System.Windows.Forms.GroupBox()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.grpEquipOther = New System.Windows.Forms.GroupBox()
        Me.txtDehydrator = New DevExpress.XtraEditors.TextEdit()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.chkEquipGasMeterCalcCoef = New DevExpress.XtraEditors.CheckEdit()
        Me.m_bsEquipmentCompressor = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsEquipmentPumpingUnit = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsEquipmentPlunger = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsEquipmentSubPump = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsEquipmentWell = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlEquipmentPlunger = New System.Windows.Forms.Panel()
        Me.btnAddPlunger = New System.Windows.Forms.Button()
        Me.cboEquipmentPlungerDate = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnSaveDataCollected = New System.Windows.Forms.Button()
        Me.btnSaveGasMeter = New System.Windows.Forms.Button()
        Me.btnAddGasMeter = New System.Windows.Forms.Button()
        Me.cboEquipDateGasMeter = New System.Windows.Forms.ComboBox()
        Me.lblEquipDateGasMeter = New System.Windows.Forms.Label()
        Me.grpEquipTanks = New System.Windows.Forms.GroupBox()
        Me.btnSaveTanks = New System.Windows.Forms.Button()
        Me.btnAddTanks = New System.Windows.Forms.Button()
        Me.cboEquipDateTanks = New System.Windows.Forms.ComboBox()
        Me.lblEquipDateTanks = New System.Windows.Forms.Label()
        Me.grpEquipPlunger = New System.Windows.Forms.GroupBox()
        Me.btnSavePlunger = New System.Windows.Forms.Button()
        Me.btnDeletePlunger = New System.Windows.Forms.Button()
        Me.txtEquipPlunger = New DevExpress.XtraEditors.MemoEdit()
        Me.PlungerLubricatorMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.PlungerMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.PlungerMaintenanceMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.PlungerNotesMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.PlungerBottomHoleAssemblyMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.grpEquipPumpingUnitDriver = New System.Windows.Forms.GroupBox()
        Me.txtPumpingUnitDriverFuelRate = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumpingUnitDriverMaxRPM = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumpingUnitDriverHP = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumpingUnitDriverModel = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumpingUnitDriverMake = New DevExpress.XtraEditors.TextEdit()
        Me.cboEquipPumpingUnitDriverType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPumpingUnitTubingSize = New DevExpress.XtraEditors.TextEdit()
        Me.m_tbDaily = New DevExpress.XtraTab.XtraTabControl()
        Me.tpDailyGasMeter = New DevExpress.XtraTab.XtraTabPage()
        Me.tpDailyTanks = New DevExpress.XtraTab.XtraTabPage()
        Me.tpDailyWellhead = New DevExpress.XtraTab.XtraTabPage()
        Me.tpDailyRunTickets = New DevExpress.XtraTab.XtraTabPage()
        Me.tpDailyWaterHauls = New DevExpress.XtraTab.XtraTabPage()
        Me.tpDailyCompressor = New DevExpress.XtraTab.XtraTabPage()
        Me.tpDailyPlunger = New DevExpress.XtraTab.XtraTabPage()
        Me.tpDailyDehydrator = New DevExpress.XtraTab.XtraTabPage()
        Me.tpDailyWelltest = New DevExpress.XtraTab.XtraTabPage()
        Me.tpDailyStatus = New DevExpress.XtraTab.XtraTabPage()
        Me.tpDailyOther = New DevExpress.XtraTab.XtraTabPage()
        Me.m_tbLease = New DevExpress.XtraTab.XtraTabControl()
        Me.tpInformation = New DevExpress.XtraTab.XtraTabPage()
        Me.tpLeaseNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.m_tbEquipment = New DevExpress.XtraTab.XtraTabControl()
        Me.tpEquipDataCollected = New DevExpress.XtraTab.XtraTabPage()
        Me.tpEquipGasMeter = New DevExpress.XtraTab.XtraTabPage()
        Me.tpEquipTanks = New DevExpress.XtraTab.XtraTabPage()
        Me.tpEquipOther = New DevExpress.XtraTab.XtraTabPage()
        Me.m_pnlGasMeter = New System.Windows.Forms.Panel()
        Me.grpGasMeter = New System.Windows.Forms.GroupBox()
        Me.m_txtDailyGasMeterMcfdFlow = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyGasMeterCum = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyGasMeterPriorCum = New DevExpress.XtraEditors.TextEdit()
        Me.m_lblDailyGasMeterChartType = New System.Windows.Forms.Label()
        Me.m_lblDailyGasMeterPriorCumCaption = New System.Windows.Forms.Label()
        Me.m_lblDailyGasMeterCumCaption = New System.Windows.Forms.Label()
        Me.m_txtDailyGasMeterTemperature = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyGasMeterDifferential = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtDailyGasMeterLinePressure = New DevExpress.XtraEditors.TextEdit()
        Me.m_lblDailyGasMeterPlateSize = New System.Windows.Forms.Label()
        Me.m_lblDailyGasMeterCoefficient = New System.Windows.Forms.Label()
        Me.m_tbMain = New DevExpress.XtraTab.XtraTabControl()
        Me.tpMainDaily = New DevExpress.XtraTab.XtraTabPage()
        Me.tpMainLeases = New DevExpress.XtraTab.XtraTabPage()
        Me.tpMainEquipment = New DevExpress.XtraTab.XtraTabPage()
        Me.tpMainReports = New DevExpress.XtraTab.XtraTabPage()
        Me.tpMainNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.tpMainPumper = New DevExpress.XtraTab.XtraTabPage()
        Me.tpMainCompany = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblLeaseOrWell = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.grdDaily = New DevExpress.XtraGrid.GridControl()
        Me.imlValidation = New System.Windows.Forms.ImageList(Me.components)
        Me.tsSendRoute = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsRetrieveRoute = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsChangeRoute = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsCreateRoute = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsTransferLeases = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsBackup = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDatabaseMaintenance = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsRollOff = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsLoadSCADA = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsChangePropertyNumber = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsChangePumperNumber = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsChangeCompanyName = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsCheckForEquipRecords = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSetDateForTesting = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsCheckForUpdates = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsShortcutKeys = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsTechnicalSupportInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsRemoteSupport = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsTeamViewer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSupremo = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsAbout = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.colGasInjection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGasBuyBack = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGasFlare = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubPumpFrequency = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLWTR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaterSpecGrav = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChlorides = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.m_pnlDailyTanks = New System.Windows.Forms.Panel()
        Me.m_gbTank1 = New System.Windows.Forms.GroupBox()
        Me.m_gbTank2 = New System.Windows.Forms.GroupBox()
        Me.m_gbTank3 = New System.Windows.Forms.GroupBox()
        Me.m_gbTank4 = New System.Windows.Forms.GroupBox()
        Me.m_gbTank5 = New System.Windows.Forms.GroupBox()
        Me.m_gbTank6 = New System.Windows.Forms.GroupBox()
        Me.m_gbTank7 = New System.Windows.Forms.GroupBox()
        Me.m_gbTank10 = New System.Windows.Forms.GroupBox()
        Me.m_gbTank11 = New System.Windows.Forms.GroupBox()
        Me.m_gbTank12 = New System.Windows.Forms.GroupBox()
        Me.m_lblDailyTankUse1 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankUse2 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankUse3 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankUse4 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankUse5 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankUse6 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankUse7 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankUse10 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankUse11 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankUse12 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankBbl1 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankBbl2 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankBbl3 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankBbl4 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankBbl5 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankBbl6 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankBbl7 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankBbl10 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankBbl11 = New System.Windows.Forms.Label()
        Me.m_lblDailyTankBbl12 = New System.Windows.Forms.Label()
        Me.lblTankPurchNo1 = New System.Windows.Forms.Label()
        Me.lblTankPurchNo2 = New System.Windows.Forms.Label()
        Me.lblTankPurchNo3 = New System.Windows.Forms.Label()
        Me.lblTankPurchNo4 = New System.Windows.Forms.Label()
        Me.lblTankPurchNo5 = New System.Windows.Forms.Label()
        Me.lblTankPurchNo6 = New System.Windows.Forms.Label()
        Me.lblTankPurchNo8 = New System.Windows.Forms.Label()
        Me.lblTankPurchNo9 = New System.Windows.Forms.Label()
        Me.lblTankPurchNo10 = New System.Windows.Forms.Label()
        Me.lblTankPurchNo11 = New System.Windows.Forms.Label()
        Me.lblTankPurchNo12 = New System.Windows.Forms.Label()
        Me.lblTankStock1 = New System.Windows.Forms.Label()
        Me.lblTankStock2 = New System.Windows.Forms.Label()
        Me.lblTankStock3 = New System.Windows.Forms.Label()
        Me.lblTankStock4 = New System.Windows.Forms.Label()
        Me.lblTankStock5 = New System.Windows.Forms.Label()
        Me.lblTankStock6 = New System.Windows.Forms.Label()
        Me.lblTankStock7 = New System.Windows.Forms.Label()
        Me.lblTankStock8 = New System.Windows.Forms.Label()
        Me.lblTankStock9 = New System.Windows.Forms.Label()
        Me.lblTankStock10 = New System.Windows.Forms.Label()
        Me.lblTankStock11 = New System.Windows.Forms.Label()
        Me.lblTankStock12 = New System.Windows.Forms.Label()
        Me.m_txtDailyGasMeterSpotMcfdFlow = New DevExpress.XtraEditors.TextEdit()
        Me.lblSpotMcfd = New System.Windows.Forms.Label()
        Me.grpScada = New System.Windows.Forms.GroupBox()
        Me.txtGasScada = New DevExpress.XtraEditors.TextEdit()
        Me.txtGasScadaI = New DevExpress.XtraEditors.TextEdit()
        Me.txtGasScadaLinePressure = New DevExpress.XtraEditors.TextEdit()
        Me.lblDailyGasMeterDifferential = New System.Windows.Forms.Label()
        Me.lblDailyGasMeterLinePressure = New System.Windows.Forms.Label()
        Me.cboStatus = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboProducingMethod_ = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboReasons1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboReasons2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtFreq = New DevExpress.XtraEditors.TextEdit()
        Me.lblFreq = New System.Windows.Forms.Label()
        Me.btnClearCommentsAndReasons = New System.Windows.Forms.Button()
        Me.lblLWTR = New System.Windows.Forms.Label()
        Me.lblWtrSpGr = New System.Windows.Forms.Label()
        Me.txtWtrSpGr2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblChlorides = New System.Windows.Forms.Label()
        Me.txtChlorides2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtTbgPres2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblTbgPres2 = New System.Windows.Forms.Label()
        Me.txtUpstreamPres = New DevExpress.XtraEditors.TextEdit()
        Me.lblUpstreamPres = New System.Windows.Forms.Label()
        Me.txtInletSepPres = New DevExpress.XtraEditors.TextEdit()
        Me.txtSuctionPres = New DevExpress.XtraEditors.TextEdit()
        Me.txtSuctionTemp = New DevExpress.XtraEditors.TextEdit()
        Me.txtInterstagePres1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtInterstageTemp1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtInterstagePres2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtInterstageTemp2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtDischargePres = New DevExpress.XtraEditors.TextEdit()
        Me.txtDischargeTemp = New DevExpress.XtraEditors.TextEdit()
        Me.txtCoolerOutletTemp = New DevExpress.XtraEditors.TextEdit()
        Me.txtCompOilPress = New DevExpress.XtraEditors.TextEdit()
        Me.txtMechDowntime = New DevExpress.XtraEditors.TextEdit()
        Me.txtCondDowntime = New DevExpress.XtraEditors.TextEdit()
        Me.txtPlungerCount = New DevExpress.XtraEditors.TextEdit()
        Me.txtCycleCount = New DevExpress.XtraEditors.TextEdit()
        Me.txtAvgTripTime = New DevExpress.XtraEditors.TextEdit()
        Me.txtOffTime = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyDehydTowerPres = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyDehydTowerTemp = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyDehydAccumTemp = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyDehydStillColTemp = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyDehydReboilerTemp = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyDehydAmbientTemp = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyDehydPumpSPM = New DevExpress.XtraEditors.TextEdit()
        Me.gvWelltest = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSaveWelltest = New System.Windows.Forms.Button()
        Me.btnDeleteWelltest = New System.Windows.Forms.Button()
        Me.lblWelltestDate = New System.Windows.Forms.Label()
        Me.chkNotForAllocation = New DevExpress.XtraEditors.CheckEdit()
        Me.txtLP = New DevExpress.XtraEditors.TextEdit()
        Me.txtDiff = New DevExpress.XtraEditors.TextEdit()
        Me.txtCoeff = New DevExpress.XtraEditors.TextEdit()
        Me.txtGasTemp = New DevExpress.XtraEditors.TextEdit()
        Me.cboWelltestMeterType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtMcfd = New DevExpress.XtraEditors.TextEdit()
        Me.lblMcfd = New System.Windows.Forms.Label()
        Me.txtFluidLevel = New DevExpress.XtraEditors.TextEdit()
        Me.txtJtFluid = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalJoints = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumpDepth2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPumpSub = New DevExpress.XtraEditors.TextEdit()
        Me.grdStatus = New DevExpress.XtraGrid.GridControl()
        Me.gvStatus = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSaveStatus = New System.Windows.Forms.Button()
        Me.btnDeleteStatus = New System.Windows.Forms.Button()
        Me.btnStatusClearCommentsAndReasons = New System.Windows.Forms.Button()
        Me.txtStatusTbgPres = New DevExpress.XtraEditors.TextEdit()
        Me.txtStatusCsgPres = New DevExpress.XtraEditors.TextEdit()
        Me.txtStatusChoke = New DevExpress.XtraEditors.TextEdit()
        Me.txtStatusSiPres = New DevExpress.XtraEditors.TextEdit()
        Me.txtStatusSIHours = New DevExpress.XtraEditors.TextEdit()
        Me.txtStatusDownTime = New DevExpress.XtraEditors.TextEdit()
        Me.txtStatusComment = New DevExpress.XtraEditors.MemoEdit()
        Me.lblStatusDowntimeReason1 = New System.Windows.Forms.Label()
        Me.lblStatusDowntimeReason2 = New System.Windows.Forms.Label()
        Me.grpDailyOtherDaily = New System.Windows.Forms.GroupBox()
        Me.grpDailyOtherMonthly = New System.Windows.Forms.GroupBox()
        Me.txtDailyOtherDailySPGW = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyOtherDailyEMeter = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyOtherDailySPM = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyOtherDailyPlunger = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyOtherMonthlyEMeter = New DevExpress.XtraEditors.TextEdit()
        Me.txtDailyOtherMonthlyGaugeNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.pnlLeaseButtons = New System.Windows.Forms.Panel()
        Me.m_btnAddLease = New System.Windows.Forms.Button()
        Me.m_btnSaveLease = New System.Windows.Forms.Button()
        Me.m_btnDeleteLease = New System.Windows.Forms.Button()
        Me.btnLeaseFirst = New System.Windows.Forms.Button()
        Me.btnLeaseUp = New System.Windows.Forms.Button()
        Me.btnLeaseDown = New System.Windows.Forms.Button()
        Me.btnLeaseLast = New System.Windows.Forms.Button()
        Me.grdLease = New DevExpress.XtraGrid.GridControl()
        Me.gvLeaseSummary = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtLeaseNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.tpEquipPumpingUnit = New DevExpress.XtraTab.XtraTabPage()
        Me.tpEquipPlunger = New DevExpress.XtraTab.XtraTabPage()
        Me.tpEquipCompressor = New DevExpress.XtraTab.XtraTabPage()
        Me.tpEquipSubPump = New DevExpress.XtraTab.XtraTabPage()
        Me.tpEquipWell = New DevExpress.XtraTab.XtraTabPage()
        Me.tpEquipNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlEquipDataCollected = New System.Windows.Forms.Panel()
        Me.m_cboxRunTickets = New System.Windows.Forms.CheckBox()
        Me.m_cboxWellTest = New System.Windows.Forms.CheckBox()
        Me.m_gboxRequiredWelltest = New System.Windows.Forms.GroupBox()
        Me.m_cboxGasMeter = New System.Windows.Forms.CheckBox()
        Me.m_cboxTanks = New System.Windows.Forms.CheckBox()
        Me.m_cboxWellhead = New System.Windows.Forms.CheckBox()
        Me.m_cboxWaterHauls = New System.Windows.Forms.CheckBox()
        Me.m_cboxCompressor = New System.Windows.Forms.CheckBox()
        Me.m_cboxPlunger = New System.Windows.Forms.CheckBox()
        Me.m_cboxDehydrator = New System.Windows.Forms.CheckBox()
        Me.m_cboxStatus = New System.Windows.Forms.CheckBox()
        Me.m_cboxOther = New System.Windows.Forms.CheckBox()
        Me.m_cboxShowLoadWater = New System.Windows.Forms.CheckBox()
        Me.m_cboxWelltestOilReq = New System.Windows.Forms.CheckBox()
        Me.m_cboxWelltestWaterReq = New System.Windows.Forms.CheckBox()
        Me.m_cboxWelltestGasReq = New System.Windows.Forms.CheckBox()
        Me.cboEquipGasMeterTapType = New System.Windows.Forms.ComboBox()
        Me.chkEquipGasMeterShowSpot = New DevExpress.XtraEditors.CheckEdit()
        Me.chkEquipGasMeterShowScada = New DevExpress.XtraEditors.CheckEdit()
        Me.Width2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Height2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarrelsPerInch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PumpingUnitMakeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PumpingUnitDesignationTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PumpingUnitStrokeLengthTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PumpingUnitStrokePerMinTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PumpingUnitPumpDiameterTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PumpingUnitPumpDepthTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CompressorMakeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CompressorModelTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CompressorStrokeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CompressorMaxRPMTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CompressorCylStage1DiaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CompressorCylStage1NumberTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CompressorCylStage2DiaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CompressorCylStage2NumberTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CompressorCylStage3DiaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CompressorCylStage3NumberTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CompressorCylStage1TypeLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.CompressorCylStage2TypeLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.CompressorCylStage3TypeLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.CompressorNotesMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.WellNotesMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.cboReportBy = New System.Windows.Forms.ComboBox()
        Me.cboReportByList = New System.Windows.Forms.ComboBox()
        Me.lblReportBy = New System.Windows.Forms.Label()
        Me.lblReportByList = New System.Windows.Forms.Label()
        Me.btnSaveGroup = New System.Windows.Forms.Button()
        Me.btnDeleteGroup = New System.Windows.Forms.Button()
        Me.chkReportAdvancedLeaseSelection = New System.Windows.Forms.CheckBox()
        Me.BindingNavigatorMoveNextItem7 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem7 = New System.Windows.Forms.ToolStripButton()
        Me.m_bsDailyWaterMeter = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsTicketTypeLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_bsDispositionCodeLookup = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.Label321 = New System.Windows.Forms.Label()
        Me.Label322 = New System.Windows.Forms.Label()
        Me.Label323 = New System.Windows.Forms.Label()
        Me.Label324 = New System.Windows.Forms.Label()
        Me.Label325 = New System.Windows.Forms.Label()
        Me.Label326 = New System.Windows.Forms.Label()
        Me.Label327 = New System.Windows.Forms.Label()
        Me.Label328 = New System.Windows.Forms.Label()
        Me.Label329 = New System.Windows.Forms.Label()
        Me.Label330 = New System.Windows.Forms.Label()
        Me.Label331 = New System.Windows.Forms.Label()
        Me.Label332 = New System.Windows.Forms.Label()
        Me.Label333 = New System.Windows.Forms.Label()
        Me.Label334 = New System.Windows.Forms.Label()
        Me.Label335 = New System.Windows.Forms.Label()
        Me.Label336 = New System.Windows.Forms.Label()
        Me.Label337 = New System.Windows.Forms.Label()
        Me.Label338 = New System.Windows.Forms.Label()
        Me.Label339 = New System.Windows.Forms.Label()
        Me.Label340 = New System.Windows.Forms.Label()
        Me.Label341 = New System.Windows.Forms.Label()
        Me.Label342 = New System.Windows.Forms.Label()
        Me.Label343 = New System.Windows.Forms.Label()
        Me.Label344 = New System.Windows.Forms.Label()
        Me.Label345 = New System.Windows.Forms.Label()
        Me.Label346 = New System.Windows.Forms.Label()
        Me.Label347 = New System.Windows.Forms.Label()
        Me.Label348 = New System.Windows.Forms.Label()
        Me.Label349 = New System.Windows.Forms.Label()
        Me.Label350 = New System.Windows.Forms.Label()
        Me.Label351 = New System.Windows.Forms.Label()
        Me.Label352 = New System.Windows.Forms.Label()
        Me.Label353 = New System.Windows.Forms.Label()
        Me.Label354 = New System.Windows.Forms.Label()
        Me.Label355 = New System.Windows.Forms.Label()
        Me.Label356 = New System.Windows.Forms.Label()
        Me.Label357 = New System.Windows.Forms.Label()
        Me.Label358 = New System.Windows.Forms.Label()
        Me.Label359 = New System.Windows.Forms.Label()
        Me.Label360 = New System.Windows.Forms.Label()
        Me.Label361 = New System.Windows.Forms.Label()
        Me.Label362 = New System.Windows.Forms.Label()
        Me.Label363 = New System.Windows.Forms.Label()
        Me.Label364 = New System.Windows.Forms.Label()
        Me.Label365 = New System.Windows.Forms.Label()
        Me.Label366 = New System.Windows.Forms.Label()
        Me.Label367 = New System.Windows.Forms.Label()
        Me.Label368 = New System.Windows.Forms.Label()
        Me.Label369 = New System.Windows.Forms.Label()
        Me.Label370 = New System.Windows.Forms.Label()
        Me.Label371 = New System.Windows.Forms.Label()
        Me.Label372 = New System.Windows.Forms.Label()
        Me.Label373 = New System.Windows.Forms.Label()
        Me.Label374 = New System.Windows.Forms.Label()
        Me.Label375 = New System.Windows.Forms.Label()
        Me.Label376 = New System.Windows.Forms.Label()
        Me.Label377 = New System.Windows.Forms.Label()
        Me.Label378 = New System.Windows.Forms.Label()
        Me.Label379 = New System.Windows.Forms.Label()
        Me.Label380 = New System.Windows.Forms.Label()
        Me.Label381 = New System.Windows.Forms.Label()
        Me.Label382 = New System.Windows.Forms.Label()
        Me.Label383 = New System.Windows.Forms.Label()
        Me.Label384 = New System.Windows.Forms.Label()
        Me.Label385 = New System.Windows.Forms.Label()
        Me.Label386 = New System.Windows.Forms.Label()
        Me.Label387 = New System.Windows.Forms.Label()
        Me.Label388 = New System.Windows.Forms.Label()
        Me.Label389 = New System.Windows.Forms.Label()
        Me.Label390 = New System.Windows.Forms.Label()
        Me.Label391 = New System.Windows.Forms.Label()
        Me.Label392 = New System.Windows.Forms.Label()
        Me.Label393 = New System.Windows.Forms.Label()
        Me.Label394 = New System.Windows.Forms.Label()
        Me.Label395 = New System.Windows.Forms.Label()
        Me.Label396 = New System.Windows.Forms.Label()
        Me.Label397 = New System.Windows.Forms.Label()
        Me.Label398 = New System.Windows.Forms.Label()
        Me.Label399 = New System.Windows.Forms.Label()
        Me.Label400 = New System.Windows.Forms.Label()
        Me.Label401 = New System.Windows.Forms.Label()
        Me.Label402 = New System.Windows.Forms.Label()
        Me.Label403 = New System.Windows.Forms.Label()
        Me.Label404 = New System.Windows.Forms.Label()
        Me.Label405 = New System.Windows.Forms.Label()
        Me.Label406 = New System.Windows.Forms.Label()
        Me.Label407 = New System.Windows.Forms.Label()
        Me.Label408 = New System.Windows.Forms.Label()
        Me.Label409 = New System.Windows.Forms.Label()
        Me.Label410 = New System.Windows.Forms.Label()
        Me.Label411 = New System.Windows.Forms.Label()
        Me.Label412 = New System.Windows.Forms.Label()
        Me.Label413 = New System.Windows.Forms.Label()
        Me.Label414 = New System.Windows.Forms.Label()
        Me.Label415 = New System.Windows.Forms.Label()
        Me.Label416 = New System.Windows.Forms.Label()
        Me.Label417 = New System.Windows.Forms.Label()
        Me.Label418 = New System.Windows.Forms.Label()
        Me.Label419 = New System.Windows.Forms.Label()
        Me.Label420 = New System.Windows.Forms.Label()
        Me.Label421 = New System.Windows.Forms.Label()
        Me.Label422 = New System.Windows.Forms.Label()
        Me.Label423 = New System.Windows.Forms.Label()
        Me.Label424 = New System.Windows.Forms.Label()
        Me.Label425 = New System.Windows.Forms.Label()
        Me.Label426 = New System.Windows.Forms.Label()
        Me.Label427 = New System.Windows.Forms.Label()
        Me.Label428 = New System.Windows.Forms.Label()
        Me.Label429 = New System.Windows.Forms.Label()
        Me.Label430 = New System.Windows.Forms.Label()
        Me.Label431 = New System.Windows.Forms.Label()
        Me.Label432 = New System.Windows.Forms.Label()
        Me.Label433 = New System.Windows.Forms.Label()
        Me.Label434 = New System.Windows.Forms.Label()
        Me.Label435 = New System.Windows.Forms.Label()
        Me.Label436 = New System.Windows.Forms.Label()
        Me.Label437 = New System.Windows.Forms.Label()
        Me.Label438 = New System.Windows.Forms.Label()
        Me.Label439 = New System.Windows.Forms.Label()
        Me.Label440 = New System.Windows.Forms.Label()
        Me.Label441 = New System.Windows.Forms.Label()
        Me.Label442 = New System.Windows.Forms.Label()
        Me.Label443 = New System.Windows.Forms.Label()
        Me.Label444 = New System.Windows.Forms.Label()
        Me.Label445 = New System.Windows.Forms.Label()
        Me.Label446 = New System.Windows.Forms.Label()
        Me.Label447 = New System.Windows.Forms.Label()
        Me.Label448 = New System.Windows.Forms.Label()
        Me.Label449 = New System.Windows.Forms.Label()
        Me.Label450 = New System.Windows.Forms.Label()
        Me.Label451 = New System.Windows.Forms.Label()
        Me.Label452 = New System.Windows.Forms.Label()
        Me.Label453 = New System.Windows.Forms.Label()
        Me.Label454 = New System.Windows.Forms.Label()
        Me.Label455 = New System.Windows.Forms.Label()
        Me.Label456 = New System.Windows.Forms.Label()
        Me.Label457 = New System.Windows.Forms.Label()
        Me.Label458 = New System.Windows.Forms.Label()
        Me.Label459 = New System.Windows.Forms.Label()
        Me.Label460 = New System.Windows.Forms.Label()
        Me.Label461 = New System.Windows.Forms.Label()
        Me.Label462 = New System.Windows.Forms.Label()
        Me.Label463 = New System.Windows.Forms.Label()
        Me.Label464 = New System.Windows.Forms.Label()
        Me.Label465 = New System.Windows.Forms.Label()
        Me.Label466 = New System.Windows.Forms.Label()
        Me.Label467 = New System.Windows.Forms.Label()
        Me.Label468 = New System.Windows.Forms.Label()
        Me.Label469 = New System.Windows.Forms.Label()
        Me.Label470 = New System.Windows.Forms.Label()
        Me.Label471 = New System.Windows.Forms.Label()
        Me.Label472 = New System.Windows.Forms.Label()
        Me.Label473 = New System.Windows.Forms.Label()
        Me.Label474 = New System.Windows.Forms.Label()
        Me.Label475 = New System.Windows.Forms.Label()
        Me.Label476 = New System.Windows.Forms.Label()
        Me.Label477 = New System.Windows.Forms.Label()
        Me.Label478 = New System.Windows.Forms.Label()
        Me.Label479 = New System.Windows.Forms.Label()
        Me.Label480 = New System.Windows.Forms.Label()
        Me.Label481 = New System.Windows.Forms.Label()
        Me.Label482 = New System.Windows.Forms.Label()
        Me.Label483 = New System.Windows.Forms.Label()
        Me.Label484 = New System.Windows.Forms.Label()
        Me.Label485 = New System.Windows.Forms.Label()
        Me.Label486 = New System.Windows.Forms.Label()
        Me.Label487 = New System.Windows.Forms.Label()
        Me.Label488 = New System.Windows.Forms.Label()
        Me.Label489 = New System.Windows.Forms.Label()
        Me.Label490 = New System.Windows.Forms.Label()
        Me.Label491 = New System.Windows.Forms.Label()
        Me.Label492 = New System.Windows.Forms.Label()
        Me.Label493 = New System.Windows.Forms.Label()
        Me.Label494 = New System.Windows.Forms.Label()
        Me.Label495 = New System.Windows.Forms.Label()
        Me.Label496 = New System.Windows.Forms.Label()
        Me.Label497 = New System.Windows.Forms.Label()
        Me.Label498 = New System.Windows.Forms.Label()
        Me.Label499 = New System.Windows.Forms.Label()
        Me.Label500 = New System.Windows.Forms.Label()
        Me.Label501 = New System.Windows.Forms.Label()
        Me.Label502 = New System.Windows.Forms.Label()
        Me.Label503 = New System.Windows.Forms.Label()
        Me.Label504 = New System.Windows.Forms.Label()
        Me.Label505 = New System.Windows.Forms.Label()
        Me.Label506 = New System.Windows.Forms.Label()
        Me.Label507 = New System.Windows.Forms.Label()
        Me.Label508 = New System.Windows.Forms.Label()
        Me.Label509 = New System.Windows.Forms.Label()
        Me.Label510 = New System.Windows.Forms.Label()
        Me.Label511 = New System.Windows.Forms.Label()
        Me.Label512 = New System.Windows.Forms.Label()
        Me.Label513 = New System.Windows.Forms.Label()
        Me.Label514 = New System.Windows.Forms.Label()
        CType(Me.m_bsContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsLeaseCentral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsLeaseStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsTapTypeLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsGasMeterTypeLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsLeaseStatusLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsTankTypeLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsTankUseLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsCalcMethodLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsEquipmentGasMeterLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsRunTicketTicketTypeLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsStatusLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsCylStage1Type, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsCylStage2Type, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsCylStage3Type, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsWellheadProducingMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsWellheadReason1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsWellheadReason2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyCompressor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyPlunger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDehydrator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyOtherDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyOtherMonthly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyRunTicketsTankNumberLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyWaterHaulsTankNumberLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsWaterHaulsTicketTypeLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyCompressorMechReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyPlungerPreviousOneDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyPlungerPreviousTwoDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyStatusStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyStatusProducingMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyStatusReason1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyStatusReason2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PumpingUnitNotesMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpPumpingUnitDriverLastOverhaul.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpPumpingUnitDriverLastOilChange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipmentPumpingUnitDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipmentCompressorDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEquipCompressorDriverLastOverhaul.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEquipCompressorDriverLastOilChange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipCompressorDriverFuelRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipCompressorDriverMaxRPM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipCompressorDriverHP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipCompressorDriverModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipCompressorDriverMake.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipCompressorDriverType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEquipCompressorLastOverhaul.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEquipCompressorLastOilChange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipPumpingUnitFuelBasis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipCompressorFuelBasis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipmentSubPumpDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubPumpAmperage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubPumpHP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubPumpRequiredSurfaceVoltage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubPumpSettingDepth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubPumpNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubPumpSurfaceEquipment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtRunTicketOpenGaugeInch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRunTicketTankNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboActualTicketDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompFuel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_dxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpenReading.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCloseReading.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubPumpDownholeEquipment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipmentWellDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WellZoneTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WellPackerDescMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WellCasingDescMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WellTubingDescMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WellCasingHeadMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WellTubingHeadMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WellPerforationsTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipmentNotesDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipmentOtherDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherTransPumpsMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherTreatersMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterBTUFactor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyCompressorCondReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompressorType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompressorUnitNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEquipCompressorFuelMetered.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDailyDehydTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyDehydComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboWaterHaulTankNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCompressorMechReasonDowntimeCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCompressorCondReasonDowntimeCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBetaRatio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterCalcRateMcfd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyGasMeterDifferentialRoots.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyGasMeterStaticRoots.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDailyPumpingUnitReason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyPumpingUnitDowntime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyRunTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsWellheadPumpingUnitReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumpingUnitDriverFuel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatusStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatusProdMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatusReason2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatusReason1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompressorComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWelltestComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTicketComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTicketType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdRunTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRunTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSealOff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailyTicketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSealOn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBHP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgMeterType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyOilMeter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDailyOilMeterUseOdometer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusBHP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTransporter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsTransporterLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipGasMeter2Calc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipGasMeter2Use.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipGasMeter2Type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeter2Coefficient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasMeter2Differential.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasMeter2LinePres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipGasMeter3Calc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipGasMeter3Use.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipGasMeter3Type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeter3Coefficient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasMeter2Rate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasMeter3Rate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasMeter3Differential.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasMeter3LinePres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTktMtrFactor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsEquipmentGasMeter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsEquipmentDataCollected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsEquipmentOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsEquipmentTank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtBottom10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchTop10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtTop10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchBottom9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtBottom9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchTop9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtTop9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchBottom8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtBottom8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchTop8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtTop8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsLeaseSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLeaseSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seGaugeSheetStartDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsPumper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyWaterHauls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyWellTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdWelltest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOilCut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalFluid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHours.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyWellheadDownTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSIHours.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSIPressure.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChokeSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCsgPres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTbgPres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLWTR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMeterFactor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMeterBbls.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMeterReading.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpTicketTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCloseTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpenTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservedTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservedGrav.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBSaw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBblsOil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtRunTicketCloseGaugeInch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtRunTicketCloseGaugeFeet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtRunTicketOpenGaugeFeet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTicketNoRunTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtWaterHaulsOpenGaugeFeet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBblsWater.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtWaterHaulsCloseGaugeInch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtWaterHaulsCloseGaugeFeet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtWaterHaulsOpenGaugeInch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTicketNoWaterHaul.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdWaterHauls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBeforeTrip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAfterFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtSalesTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterDiffRange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterLPRange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterPatmAdd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterTempBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterPresBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterPlateSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterTubeDia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterMeterNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterCoefficient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEquipTanks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtTop1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchTop1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtBottom1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchBottom1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtTop2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchTop2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtBottom2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchBottom2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchTop3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtTop3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchBottom3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtBottom3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchTop4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtTop4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchBottom4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtBottom4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchTop5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtTop5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchBottom5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtBottom5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchTop6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtTop6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchBottom6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtBottom6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchTop7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtTop7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchBottom7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtBottom7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchBottom10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchTop11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtTop11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchBottom11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtBottom11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchTop12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtTop12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankInchBottom12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyTankFtBottom12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_lstReportLeases, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGeneralNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit70.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumperMobile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumperFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumperHome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumperWork.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumperZip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumperState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumperCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumperAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumperAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumperCompany.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumperPumper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit38.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZipCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompanyName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit68.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit72.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactMobileNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactZipCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFaxNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWorkPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHomePhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailySummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyWaterMeterFactor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyWaterMeterBbls.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyWaterMeterReading.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCalcGas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDailyWaterMeterUseOdometer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterMolePercentH2S.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterMolePercentCO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterMolePercentN2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterSpecificGravity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterDiff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterLinePres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipGasMeterTempAvg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_dsWinPumperPal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyLACT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDehydrator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEquipGasMeterCalcCoef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsEquipmentCompressor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsEquipmentPumpingUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsEquipmentPlunger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsEquipmentSubPump, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsEquipmentWell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipmentPlungerDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipPlunger.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlungerLubricatorMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlungerMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlungerMaintenanceMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlungerNotesMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlungerBottomHoleAssemblyMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumpingUnitDriverFuelRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumpingUnitDriverMaxRPM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumpingUnitDriverHP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumpingUnitDriverModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumpingUnitDriverMake.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEquipPumpingUnitDriverType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumpingUnitTubingSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_tbDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_tbLease, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_tbEquipment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyGasMeterMcfdFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyGasMeterCum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyGasMeterPriorCum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyGasMeterTemperature.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyGasMeterDifferential.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyGasMeterLinePressure.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_tbMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtDailyGasMeterSpotMcfdFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasScada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasScadaI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasScadaLinePressure.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProducingMethod_.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboReasons1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboReasons2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFreq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWtrSpGr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChlorides2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTbgPres2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUpstreamPres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInletSepPres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSuctionPres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSuctionTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInterstagePres1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInterstageTemp1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInterstagePres2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInterstageTemp2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDischargePres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDischargeTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoolerOutletTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompOilPress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMechDowntime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCondDowntime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlungerCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCycleCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAvgTripTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOffTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyDehydTowerPres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyDehydTowerTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyDehydAccumTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyDehydStillColTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyDehydReboilerTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyDehydAmbientTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyDehydPumpSPM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvWelltest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNotForAllocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoeff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboWelltestMeterType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMcfd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFluidLevel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJtFluid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalJoints.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumpDepth2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPumpSub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusTbgPres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusCsgPres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusChoke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusSiPres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusSIHours.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusDownTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatusComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyOtherDailySPGW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyOtherDailyEMeter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyOtherDailySPM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyOtherDailyPlunger.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyOtherMonthlyEMeter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDailyOtherMonthlyGaugeNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdLease, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLeaseSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLeaseNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEquipGasMeterShowSpot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEquipGasMeterShowScada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PumpingUnitMakeTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PumpingUnitDesignationTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PumpingUnitStrokeLengthTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PumpingUnitStrokePerMinTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PumpingUnitPumpDiameterTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PumpingUnitPumpDepthTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorMakeTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorModelTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorStrokeTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorMaxRPMTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorCylStage1DiaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorCylStage1NumberTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorCylStage2DiaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorCylStage2NumberTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorCylStage3DiaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorCylStage3NumberTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorCylStage1TypeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorCylStage2TypeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorCylStage3TypeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompressorNotesMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WellNotesMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDailyWaterMeter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsTicketTypeLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_bsDispositionCodeLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.grpPumpingUnitPumpingSpecifications.SuspendLayout()
        Me.grpEquipCompressorDriver.SuspendLayout()
        Me.pnlEquipSubPump.SuspendLayout()
        Me.grpEquipSubPump.SuspendLayout()
        Me.grpDailyCompressorDriverInfo.SuspendLayout()
        Me.pnlEquipCompressorRecipInfo.SuspendLayout()
        Me.pnlDailyGasMeterDisplacement.SuspendLayout()
        Me.pnlDailyGasMeter.SuspendLayout()
        Me.pnlDailyGasMeterRoots.SuspendLayout()
        Me.grpDailyPumpingUnitDriver.SuspendLayout()
        Me.grpDailyPumpingUnit.SuspendLayout()
        Me.grpEquipGasMeter2.SuspendLayout()
        Me.grpGasMeter2.SuspendLayout()
        Me.grpEquipGasMeter3.SuspendLayout()
        Me.grpGasMeter3.SuspendLayout()
        Me.pnlTnkGauges.SuspendLayout()
        Me.pnlLACT.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.m_gbTank9.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.m_gbTank8.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.cmOptions.SuspendLayout()
        Me.m_pnlWellhead.SuspendLayout()
        Me.grpWellhead.SuspendLayout()
        Me.m_pnlRunTickets.SuspendLayout()
        Me.grpRunTickets.SuspendLayout()
        Me.grpOilMeter.SuspendLayout()
        Me.grpTicketDetails.SuspendLayout()
        Me.grpTicket.SuspendLayout()
        Me.grpWaterHauls.SuspendLayout()
        Me.grpWaterHaulsTicket.SuspendLayout()
        Me.m_pnlPlunger.SuspendLayout()
        Me.grpPlunger.SuspendLayout()
        Me.pnlEquipTanks.SuspendLayout()
        Me.pnlEquipOther.SuspendLayout()
        Me.m_pnlReports.SuspendLayout()
        Me.grpReports.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.grpReportLeases.SuspendLayout()
        Me.m_pnlGeneralNotes.SuspendLayout()
        Me.grpRouteNotes.SuspendLayout()
        Me.m_pnlOptionsPumper.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.m_pnlCompany.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.m_bnContacts.SuspendLayout()
        Me.tpDailyWaterMeter.SuspendLayout()
        Me.m_pnlWaterMeter.SuspendLayout()
        Me.grpWaterMeter.SuspendLayout()
        Me.grpGasProp.SuspendLayout()
        Me.grpGasMeterFlowCond.SuspendLayout()
        Me.grpTanks7Thru12.SuspendLayout()
        Me.grpEquipWell.SuspendLayout()
        Me.pnlEquipNotes.SuspendLayout()
        Me.grpEquipNotes.SuspendLayout()
        Me.grpEquipOther.SuspendLayout()
        Me.pnlEquipmentPlunger.SuspendLayout()
        Me.grpEquipTanks.SuspendLayout()
        Me.grpEquipPlunger.SuspendLayout()
        Me.grpEquipPumpingUnitDriver.SuspendLayout()
        Me.tpDailyGasMeter.SuspendLayout()
        Me.tpDailyTanks.SuspendLayout()
        Me.tpDailyWellhead.SuspendLayout()
        Me.tpDailyRunTickets.SuspendLayout()
        Me.tpDailyWaterHauls.SuspendLayout()
        Me.tpDailyCompressor.SuspendLayout()
        Me.tpDailyPlunger.SuspendLayout()
        Me.tpDailyDehydrator.SuspendLayout()
        Me.tpDailyWelltest.SuspendLayout()
        Me.tpDailyStatus.SuspendLayout()
        Me.tpDailyOther.SuspendLayout()
        Me.tpInformation.SuspendLayout()
        Me.tpLeaseNotes.SuspendLayout()
        Me.tpEquipDataCollected.SuspendLayout()
        Me.tpEquipGasMeter.SuspendLayout()
        Me.tpEquipTanks.SuspendLayout()
        Me.tpEquipOther.SuspendLayout()
        Me.m_pnlGasMeter.SuspendLayout()
        Me.grpGasMeter.SuspendLayout()
        Me.tpMainDaily.SuspendLayout()
        Me.tpMainLeases.SuspendLayout()
        Me.tpMainEquipment.SuspendLayout()
        Me.tpMainReports.SuspendLayout()
        Me.tpMainNotes.SuspendLayout()
        Me.tpMainPumper.SuspendLayout()
        Me.tpMainCompany.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.m_pnlDailyTanks.SuspendLayout()
        Me.m_gbTank1.SuspendLayout()
        Me.m_gbTank2.SuspendLayout()
        Me.m_gbTank3.SuspendLayout()
        Me.m_gbTank4.SuspendLayout()
        Me.m_gbTank5.SuspendLayout()
        Me.m_gbTank6.SuspendLayout()
        Me.m_gbTank7.SuspendLayout()
        Me.m_gbTank10.SuspendLayout()
        Me.m_gbTank11.SuspendLayout()
        Me.m_gbTank12.SuspendLayout()
        Me.grpScada.SuspendLayout()
        Me.grpDailyOtherDaily.SuspendLayout()
        Me.grpDailyOtherMonthly.SuspendLayout()
        Me.pnlLeaseButtons.SuspendLayout()
        Me.tpEquipPumpingUnit.SuspendLayout()
        Me.tpEquipPlunger.SuspendLayout()
        Me.tpEquipCompressor.SuspendLayout()
        Me.tpEquipSubPump.SuspendLayout()
        Me.tpEquipWell.SuspendLayout()
        Me.tpEquipNotes.SuspendLayout()
        Me.pnlEquipDataCollected.SuspendLayout()
        Me.m_gboxRequiredWelltest.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Label502)
        Me.TabPage9.Controls.Add(Me.txtTowerPressure)
        Me.TabPage9.Controls.Add(Me.Label503)
        Me.TabPage9.Controls.Add(Me.txtTowerTemperature)
        Me.TabPage9.Controls.Add(Me.Label504)
        Me.TabPage9.Controls.Add(Me.txtAccumulatorTemperature)
        Me.TabPage9.Controls.Add(Me.Label505)
        Me.TabPage9.Controls.Add(Me.txtStillColumnTemperature)
        Me.TabPage9.Controls.Add(Me.Label506)
        Me.TabPage9.Controls.Add(Me.txtReboilerTemperature)
        Me.TabPage9.Controls.Add(Me.Label507)
        Me.TabPage9.Controls.Add(Me.txtAmbientTemperature)
        Me.TabPage9.Controls.Add(Me.Label508)
        Me.TabPage9.Controls.Add(Me.txtPumpStrokesPerMinute)
        Me.TabPage9.Controls.Add(Me.Label180)
        Me.TabPage9.Controls.Add(Me.Label181)
        Me.TabPage9.Controls.Add(Me.Label182)
        Me.TabPage9.Controls.Add(Me.Label183)
        Me.TabPage9.Controls.Add(Me.Label184)
        Me.TabPage9.Controls.Add(Me.Label185)
        Me.TabPage9.Controls.Add(Me.Label186)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Tab Page9"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Label509)
        Me.TabPage10.Controls.Add(Me.txtLastOilChangeDate)
        Me.TabPage10.Controls.Add(Me.Label510)
        Me.TabPage10.Controls.Add(Me.txtLastOilChangeHours)
        Me.TabPage10.Controls.Add(Me.Label511)
        Me.TabPage10.Controls.Add(Me.txtLastOverhaulDate)
        Me.TabPage10.Controls.Add(Me.Label512)
        Me.TabPage10.Controls.Add(Me.txtLastOverhaulHours)
        Me.TabPage10.Controls.Add(Me.Label241)
        Me.TabPage10.Controls.Add(Me.Label242)
        Me.TabPage10.Controls.Add(Me.Label243)
        Me.TabPage10.Controls.Add(Me.Label244)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "Tab Page10"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Label513)
        Me.TabPage13.Controls.Add(Me.txtLACTMeterFactor)
        Me.TabPage13.Controls.Add(Me.Label245)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.TabIndex = 2
        Me.TabPage13.Text = "Tab Page13"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Label514)
        Me.TabPage14.Controls.Add(Me.txtWaterTransferMeterFactor)
        Me.TabPage14.Controls.Add(Me.Label246)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "Tab Page14"
        '
        'txtPumpStrokesPerMinute
        '
        Me.txtPumpStrokesPerMinute.Location = New System.Drawing.Point(118, 84)
        Me.txtPumpStrokesPerMinute.Size = New System.Drawing.Size(100, 20)
        Me.txtPumpStrokesPerMinute.Name = "txtPumpStrokesPerMinute"
        Me.txtPumpStrokesPerMinute.TabIndex = 0
        '
        'Label180
        '
        Me.Label180.Location = New System.Drawing.Point(232, 84)
        Me.Label180.Size = New System.Drawing.Size(100, 17)
        Me.Label180.Name = "Label180"
        Me.Label180.TabIndex = 1
        Me.Label180.Text = ""
        '
        'txtTowerTemperature
        '
        Me.txtTowerTemperature.Location = New System.Drawing.Point(344, 6)
        Me.txtTowerTemperature.Size = New System.Drawing.Size(100, 20)
        Me.txtTowerTemperature.Name = "txtTowerTemperature"
        Me.txtTowerTemperature.TabIndex = 2
        '
        'txtStillColumnTemperature
        '
        Me.txtStillColumnTemperature.Location = New System.Drawing.Point(344, 32)
        Me.txtStillColumnTemperature.Size = New System.Drawing.Size(100, 20)
        Me.txtStillColumnTemperature.Name = "txtStillColumnTemperature"
        Me.txtStillColumnTemperature.TabIndex = 3
        '
        'txtAmbientTemperature
        '
        Me.txtAmbientTemperature.Location = New System.Drawing.Point(344, 58)
        Me.txtAmbientTemperature.Size = New System.Drawing.Size(100, 20)
        Me.txtAmbientTemperature.Name = "txtAmbientTemperature"
        Me.txtAmbientTemperature.TabIndex = 4
        '
        'Label181
        '
        Me.Label181.Location = New System.Drawing.Point(6, 110)
        Me.Label181.Size = New System.Drawing.Size(100, 17)
        Me.Label181.Name = "Label181"
        Me.Label181.TabIndex = 5
        Me.Label181.Text = ""
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(120, 110)
        Me.Label182.Size = New System.Drawing.Size(100, 17)
        Me.Label182.Name = "Label182"
        Me.Label182.TabIndex = 6
        Me.Label182.Text = ""
        '
        'Label183
        '
        Me.Label183.Location = New System.Drawing.Point(6, 133)
        Me.Label183.Size = New System.Drawing.Size(100, 17)
        Me.Label183.Name = "Label183"
        Me.Label183.TabIndex = 7
        Me.Label183.Text = ""
        '
        'txtAccumulatorTemperature
        '
        Me.txtAccumulatorTemperature.Location = New System.Drawing.Point(118, 32)
        Me.txtAccumulatorTemperature.Size = New System.Drawing.Size(100, 20)
        Me.txtAccumulatorTemperature.Name = "txtAccumulatorTemperature"
        Me.txtAccumulatorTemperature.TabIndex = 8
        '
        'Label184
        '
        Me.Label184.Location = New System.Drawing.Point(120, 133)
        Me.Label184.Size = New System.Drawing.Size(100, 17)
        Me.Label184.Name = "Label184"
        Me.Label184.TabIndex = 9
        Me.Label184.Text = ""
        '
        'txtReboilerTemperature
        '
        Me.txtReboilerTemperature.Location = New System.Drawing.Point(118, 58)
        Me.txtReboilerTemperature.Size = New System.Drawing.Size(100, 20)
        Me.txtReboilerTemperature.Name = "txtReboilerTemperature"
        Me.txtReboilerTemperature.TabIndex = 10
        '
        'Label185
        '
        Me.Label185.Location = New System.Drawing.Point(6, 156)
        Me.Label185.Size = New System.Drawing.Size(100, 17)
        Me.Label185.Name = "Label185"
        Me.Label185.TabIndex = 11
        Me.Label185.Text = ""
        '
        'txtTowerPressure
        '
        Me.txtTowerPressure.Location = New System.Drawing.Point(118, 6)
        Me.txtTowerPressure.Size = New System.Drawing.Size(100, 20)
        Me.txtTowerPressure.Name = "txtTowerPressure"
        Me.txtTowerPressure.TabIndex = 12
        '
        'Label186
        '
        Me.Label186.Location = New System.Drawing.Point(120, 156)
        Me.Label186.Size = New System.Drawing.Size(100, 17)
        Me.Label186.Name = "Label186"
        Me.Label186.TabIndex = 13
        Me.Label186.Text = ""
        '
        'txtLastOverhaulHours
        '
        Me.txtLastOverhaulHours.Location = New System.Drawing.Point(344, 32)
        Me.txtLastOverhaulHours.Size = New System.Drawing.Size(100, 20)
        Me.txtLastOverhaulHours.Name = "txtLastOverhaulHours"
        Me.txtLastOverhaulHours.TabIndex = 0
        '
        'Label241
        '
        Me.Label241.Location = New System.Drawing.Point(6, 58)
        Me.Label241.Size = New System.Drawing.Size(100, 17)
        Me.Label241.Name = "Label241"
        Me.Label241.TabIndex = 1
        Me.Label241.Text = ""
        '
        'txtLastOilChangeHours
        '
        Me.txtLastOilChangeHours.Location = New System.Drawing.Point(344, 6)
        Me.txtLastOilChangeHours.Size = New System.Drawing.Size(100, 20)
        Me.txtLastOilChangeHours.Name = "txtLastOilChangeHours"
        Me.txtLastOilChangeHours.TabIndex = 2
        '
        'Label242
        '
        Me.Label242.Location = New System.Drawing.Point(120, 58)
        Me.Label242.Size = New System.Drawing.Size(100, 17)
        Me.Label242.Name = "Label242"
        Me.Label242.TabIndex = 3
        Me.Label242.Text = ""
        '
        'txtLastOverhaulDate
        '
        Me.txtLastOverhaulDate.Location = New System.Drawing.Point(118, 32)
        Me.txtLastOverhaulDate.Size = New System.Drawing.Size(100, 20)
        Me.txtLastOverhaulDate.Name = "txtLastOverhaulDate"
        Me.txtLastOverhaulDate.TabIndex = 4
        '
        'txtWaterTransferMeterFactor
        '
        Me.txtWaterTransferMeterFactor.Location = New System.Drawing.Point(118, 6)
        Me.txtWaterTransferMeterFactor.Size = New System.Drawing.Size(100, 20)
        Me.txtWaterTransferMeterFactor.Name = "txtWaterTransferMeterFactor"
        Me.txtWaterTransferMeterFactor.TabIndex = 0
        '
        'Label243
        '
        Me.Label243.Location = New System.Drawing.Point(6, 81)
        Me.Label243.Size = New System.Drawing.Size(100, 17)
        Me.Label243.Name = "Label243"
        Me.Label243.TabIndex = 5
        Me.Label243.Text = ""
        '
        'Label244
        '
        Me.Label244.Location = New System.Drawing.Point(120, 81)
        Me.Label244.Size = New System.Drawing.Size(100, 17)
        Me.Label244.Name = "Label244"
        Me.Label244.TabIndex = 6
        Me.Label244.Text = ""
        '
        'Label245
        '
        Me.Label245.Location = New System.Drawing.Point(232, 6)
        Me.Label245.Size = New System.Drawing.Size(100, 17)
        Me.Label245.Name = "Label245"
        Me.Label245.TabIndex = 0
        Me.Label245.Text = ""
        '
        'txtLastOilChangeDate
        '
        Me.txtLastOilChangeDate.Location = New System.Drawing.Point(118, 6)
        Me.txtLastOilChangeDate.Size = New System.Drawing.Size(100, 20)
        Me.txtLastOilChangeDate.Name = "txtLastOilChangeDate"
        Me.txtLastOilChangeDate.TabIndex = 7
        '
        'Label246
        '
        Me.Label246.Location = New System.Drawing.Point(232, 6)
        Me.Label246.Size = New System.Drawing.Size(100, 17)
        Me.Label246.Name = "Label246"
        Me.Label246.TabIndex = 1
        Me.Label246.Text = ""
        '
        'txtLACTMeterFactor
        '
        Me.txtLACTMeterFactor.Location = New System.Drawing.Point(118, 6)
        Me.txtLACTMeterFactor.Size = New System.Drawing.Size(100, 20)
        Me.txtLACTMeterFactor.Name = "txtLACTMeterFactor"
        Me.txtLACTMeterFactor.TabIndex = 1
        '
        'm_bsContact
        '
        Me.m_bsContact.DataMember = "Contact"
        Me.m_bsContact.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsLookup
        '
        Me.m_bsLookup.DataMember = "Lookup"
        Me.m_bsLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsLeaseCentral
        '
        Me.m_bsLeaseCentral.DataMember = "Lease2"
        Me.m_bsLeaseCentral.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsLeaseStatus
        '
        Me.m_bsLeaseStatus.DataMember = "LeaseStatusLookup"
        Me.m_bsLeaseStatus.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsTapTypeLookup
        '
        Me.m_bsTapTypeLookup.DataMember = "TapTypeLookup"
        Me.m_bsTapTypeLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsGasMeterTypeLookup
        '
        Me.m_bsGasMeterTypeLookup.DataMember = "GasMeterTypeLookup"
        Me.m_bsGasMeterTypeLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsLeaseStatusLookup
        '
        Me.m_bsLeaseStatusLookup.DataMember = "LeaseStatusLookup"
        Me.m_bsLeaseStatusLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsTankTypeLookup
        '
        Me.m_bsTankTypeLookup.DataMember = "TankTypeLookup"
        Me.m_bsTankTypeLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsTankUseLookup
        '
        Me.m_bsTankUseLookup.DataMember = "TankUseLookup"
        Me.m_bsTankUseLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsCalcMethodLookup
        '
        Me.m_bsCalcMethodLookup.DataMember = "CalcMethodLookup"
        Me.m_bsCalcMethodLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsEquipmentGasMeterLookup
        '
        Me.m_bsEquipmentGasMeterLookup.DataMember = "EquipmentGasMeterLookup"
        Me.m_bsEquipmentGasMeterLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsRunTicketTicketTypeLookup
        '
        Me.m_bsRunTicketTicketTypeLookup.DataMember = "TicketTypeLookup"
        Me.m_bsRunTicketTicketTypeLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsStatusLookup
        '
        Me.m_bsStatusLookup.DataMember = "StatusLookup"
        Me.m_bsStatusLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsCylStage1Type
        '
        Me.m_bsCylStage1Type.DataMember = "CylinderTypeLookup"
        Me.m_bsCylStage1Type.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsCylStage2Type
        '
        Me.m_bsCylStage2Type.DataMember = "CylinderTypeLookup"
        Me.m_bsCylStage2Type.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsCylStage3Type
        '
        Me.m_bsCylStage3Type.DataMember = "CylinderTypeLookup"
        Me.m_bsCylStage3Type.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsWellheadProducingMethod
        '
        Me.m_bsWellheadProducingMethod.DataMember = "ProducingMethodLookup"
        Me.m_bsWellheadProducingMethod.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsWellheadReason1
        '
        Me.m_bsWellheadReason1.DataMember = "ReasonLookup"
        Me.m_bsWellheadReason1.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsWellheadReason2
        '
        Me.m_bsWellheadReason2.DataMember = "ReasonLookup"
        Me.m_bsWellheadReason2.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyCompressor
        '
        Me.m_bsDailyCompressor.DataMember = "DailyCompressor"
        Me.m_bsDailyCompressor.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyPlunger
        '
        Me.m_bsDailyPlunger.DataMember = "DailyPlunger"
        Me.m_bsDailyPlunger.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDehydrator
        '
        Me.m_bsDehydrator.DataMember = "DailyDehydrator"
        Me.m_bsDehydrator.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyOtherDaily
        '
        Me.m_bsDailyOtherDaily.DataMember = "DailyOtherDaily"
        Me.m_bsDailyOtherDaily.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyOtherMonthly
        '
        Me.m_bsDailyOtherMonthly.DataMember = "DailyOtherMonthly"
        Me.m_bsDailyOtherMonthly.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyRunTicketsTankNumberLookup
        '
        Me.m_bsDailyRunTicketsTankNumberLookup.DataMember = "TankNumberLookup"
        Me.m_bsDailyRunTicketsTankNumberLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyWaterHaulsTankNumberLookup
        '
        Me.m_bsDailyWaterHaulsTankNumberLookup.DataMember = "TankNumberLookup"
        Me.m_bsDailyWaterHaulsTankNumberLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsWaterHaulsTicketTypeLookup
        '
        Me.m_bsWaterHaulsTicketTypeLookup.DataMember = "WaterTicketTypeLookup"
        Me.m_bsWaterHaulsTicketTypeLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyCompressorMechReason
        '
        Me.m_bsDailyCompressorMechReason.DataMember = "MechReasonLookup"
        Me.m_bsDailyCompressorMechReason.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyPlungerPreviousOneDay
        '
        Me.m_bsDailyPlungerPreviousOneDay.DataMember = "DailyPlungerPreviousOneDay"
        Me.m_bsDailyPlungerPreviousOneDay.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyPlungerPreviousTwoDay
        '
        Me.m_bsDailyPlungerPreviousTwoDay.DataMember = "DailyPlungerPreviousTwoDay"
        Me.m_bsDailyPlungerPreviousTwoDay.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyStatusStatus
        '
        Me.m_bsDailyStatusStatus.DataMember = "StatusLookup"
        Me.m_bsDailyStatusStatus.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyStatusProducingMethod
        '
        Me.m_bsDailyStatusProducingMethod.DataMember = "ProducingMethodLookup"
        Me.m_bsDailyStatusProducingMethod.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyStatusReason1
        '
        Me.m_bsDailyStatusReason1.DataMember = "ReasonLookup"
        Me.m_bsDailyStatusReason1.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyStatusReason2
        '
        Me.m_bsDailyStatusReason2.DataMember = "ReasonLookup"
        Me.m_bsDailyStatusReason2.DataSource = Me.m_dsWinPumperPal
        '
        'PumpingUnitNotesMemoEdit
        '
        Me.PumpingUnitNotesMemoEdit.Location = New System.Drawing.Point(118, 166)
        Me.PumpingUnitNotesMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.PumpingUnitNotesMemoEdit.Name = "PumpingUnitNotesMemoEdit"
        Me.PumpingUnitNotesMemoEdit.TabIndex = 0
        Me.PumpingUnitNotesMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitNotes", True))
        '
        'dtpPumpingUnitDriverLastOverhaul
        '
        Me.dtpPumpingUnitDriverLastOverhaul.Location = New System.Drawing.Point(120, 124)
        Me.dtpPumpingUnitDriverLastOverhaul.Size = New System.Drawing.Size(100, 20)
        Me.dtpPumpingUnitDriverLastOverhaul.Name = "dtpPumpingUnitDriverLastOverhaul"
        Me.dtpPumpingUnitDriverLastOverhaul.TabIndex = 0
        Me.dtpPumpingUnitDriverLastOverhaul.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverLastOverhaul", True))
        '
        'dtpPumpingUnitDriverLastOilChange
        '
        Me.dtpPumpingUnitDriverLastOilChange.Location = New System.Drawing.Point(346, 98)
        Me.dtpPumpingUnitDriverLastOilChange.Size = New System.Drawing.Size(100, 20)
        Me.dtpPumpingUnitDriverLastOilChange.Name = "dtpPumpingUnitDriverLastOilChange"
        Me.dtpPumpingUnitDriverLastOilChange.TabIndex = 1
        Me.dtpPumpingUnitDriverLastOilChange.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverLastOilChange", True))
        '
        'btnSavePumpingUnit
        '
        Me.btnSavePumpingUnit.Location = New System.Drawing.Point(381, 6)
        Me.btnSavePumpingUnit.Size = New System.Drawing.Size(75, 24)
        Me.btnSavePumpingUnit.Name = "btnSavePumpingUnit"
        Me.btnSavePumpingUnit.TabIndex = 1
        Me.btnSavePumpingUnit.Text = "Save"
        Me.btnSavePumpingUnit.UseVisualStyleBackColor = True
        '
        'btnDeletePumpingUnit
        '
        Me.btnDeletePumpingUnit.Location = New System.Drawing.Point(470, 6)
        Me.btnDeletePumpingUnit.Size = New System.Drawing.Size(75, 24)
        Me.btnDeletePumpingUnit.Name = "btnDeletePumpingUnit"
        Me.btnDeletePumpingUnit.TabIndex = 2
        Me.btnDeletePumpingUnit.Text = "Delete"
        Me.btnDeletePumpingUnit.UseVisualStyleBackColor = True
        '
        'cboEquipmentPumpingUnitDate
        '
        Me.cboEquipmentPumpingUnitDate.Location = New System.Drawing.Point(118, 6)
        Me.cboEquipmentPumpingUnitDate.Size = New System.Drawing.Size(160, 20)
        Me.cboEquipmentPumpingUnitDate.Name = "cboEquipmentPumpingUnitDate"
        Me.cboEquipmentPumpingUnitDate.TabIndex = 3
        Me.cboEquipmentPumpingUnitDate.Properties.DataSource = Me.m_bsEquipmentPumpingUnit
        Me.cboEquipmentPumpingUnitDate.Properties.DisplayMember = "Date"
        Me.cboEquipmentPumpingUnitDate.Properties.ValueMember = "Date"
        Me.cboEquipmentPumpingUnitDate.Properties.NullText = ""
        Me.cboEquipmentPumpingUnitDate.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Date", "")})
        Me.cboEquipmentPumpingUnitDate.Properties.ShowHeader = False
        '
        'btnAddPumpingUnit
        '
        Me.btnAddPumpingUnit.Location = New System.Drawing.Point(292, 6)
        Me.btnAddPumpingUnit.Size = New System.Drawing.Size(75, 24)
        Me.btnAddPumpingUnit.Name = "btnAddPumpingUnit"
        Me.btnAddPumpingUnit.TabIndex = 4
        Me.btnAddPumpingUnit.Text = "Add"
        Me.btnAddPumpingUnit.UseVisualStyleBackColor = True
        '
        'grpPumpingUnitPumpingSpecifications
        '
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.Label436)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.PumpingUnitMakeTextEdit)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.Label437)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.PumpingUnitDesignationTextEdit)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.Label438)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.PumpingUnitStrokeLengthTextEdit)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.Label439)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.PumpingUnitStrokePerMinTextEdit)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.Label440)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.PumpingUnitPumpDiameterTextEdit)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.Label441)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.PumpingUnitPumpDepthTextEdit)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.Label442)
        Me.grpPumpingUnitPumpingSpecifications.Controls.Add(Me.txtPumpingUnitTubingSize)
        Me.grpPumpingUnitPumpingSpecifications.Location = New System.Drawing.Point(559, 6)
        Me.grpPumpingUnitPumpingSpecifications.Size = New System.Drawing.Size(464, 128)
        Me.grpPumpingUnitPumpingSpecifications.Name = "grpPumpingUnitPumpingSpecifications"
        Me.grpPumpingUnitPumpingSpecifications.TabIndex = 5
        Me.grpPumpingUnitPumpingSpecifications.Text = "Pumping Specifications"
        '
        'btnSaveCompressor
        '
        Me.btnSaveCompressor.Location = New System.Drawing.Point(381, 6)
        Me.btnSaveCompressor.Size = New System.Drawing.Size(75, 24)
        Me.btnSaveCompressor.Name = "btnSaveCompressor"
        Me.btnSaveCompressor.TabIndex = 0
        Me.btnSaveCompressor.Text = "Save"
        Me.btnSaveCompressor.UseVisualStyleBackColor = True
        '
        'btnDeleteCompressor
        '
        Me.btnDeleteCompressor.Location = New System.Drawing.Point(470, 6)
        Me.btnDeleteCompressor.Size = New System.Drawing.Size(75, 24)
        Me.btnDeleteCompressor.Name = "btnDeleteCompressor"
        Me.btnDeleteCompressor.TabIndex = 1
        Me.btnDeleteCompressor.Text = "Delete"
        Me.btnDeleteCompressor.UseVisualStyleBackColor = True
        '
        'cboEquipmentCompressorDate
        '
        Me.cboEquipmentCompressorDate.Location = New System.Drawing.Point(118, 6)
        Me.cboEquipmentCompressorDate.Size = New System.Drawing.Size(160, 20)
        Me.cboEquipmentCompressorDate.Name = "cboEquipmentCompressorDate"
        Me.cboEquipmentCompressorDate.TabIndex = 2
        Me.cboEquipmentCompressorDate.Properties.DataSource = Me.m_bsEquipmentCompressor
        Me.cboEquipmentCompressorDate.Properties.DisplayMember = "Date"
        Me.cboEquipmentCompressorDate.Properties.ValueMember = "Date"
        Me.cboEquipmentCompressorDate.Properties.NullText = ""
        Me.cboEquipmentCompressorDate.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Date", "")})
        Me.cboEquipmentCompressorDate.Properties.ShowHeader = False
        '
        'btnAddCompressor
        '
        Me.btnAddCompressor.Location = New System.Drawing.Point(292, 6)
        Me.btnAddCompressor.Size = New System.Drawing.Size(75, 24)
        Me.btnAddCompressor.Name = "btnAddCompressor"
        Me.btnAddCompressor.TabIndex = 3
        Me.btnAddCompressor.Text = "Add"
        Me.btnAddCompressor.UseVisualStyleBackColor = True
        '
        'grpEquipCompressorDriver
        '
        Me.grpEquipCompressorDriver.Controls.Add(Me.Label465)
        Me.grpEquipCompressorDriver.Controls.Add(Me.cboEquipCompressorDriverType)
        Me.grpEquipCompressorDriver.Controls.Add(Me.Label466)
        Me.grpEquipCompressorDriver.Controls.Add(Me.txtEquipCompressorDriverMake)
        Me.grpEquipCompressorDriver.Controls.Add(Me.Label467)
        Me.grpEquipCompressorDriver.Controls.Add(Me.txtEquipCompressorDriverModel)
        Me.grpEquipCompressorDriver.Controls.Add(Me.Label468)
        Me.grpEquipCompressorDriver.Controls.Add(Me.txtEquipCompressorDriverHP)
        Me.grpEquipCompressorDriver.Controls.Add(Me.Label469)
        Me.grpEquipCompressorDriver.Controls.Add(Me.txtEquipCompressorDriverMaxRPM)
        Me.grpEquipCompressorDriver.Controls.Add(Me.Label470)
        Me.grpEquipCompressorDriver.Controls.Add(Me.cboEquipCompressorFuelBasis)
        Me.grpEquipCompressorDriver.Controls.Add(Me.Label471)
        Me.grpEquipCompressorDriver.Controls.Add(Me.txtEquipCompressorDriverFuelRate)
        Me.grpEquipCompressorDriver.Controls.Add(Me.chkEquipCompressorFuelMetered)
        Me.grpEquipCompressorDriver.Controls.Add(Me.Label472)
        Me.grpEquipCompressorDriver.Controls.Add(Me.dtpEquipCompressorDriverLastOilChange)
        Me.grpEquipCompressorDriver.Controls.Add(Me.Label473)
        Me.grpEquipCompressorDriver.Controls.Add(Me.dtpEquipCompressorDriverLastOverhaul)
        Me.grpEquipCompressorDriver.Location = New System.Drawing.Point(458, 36)
        Me.grpEquipCompressorDriver.Size = New System.Drawing.Size(484, 154)
        Me.grpEquipCompressorDriver.Name = "grpEquipCompressorDriver"
        Me.grpEquipCompressorDriver.TabIndex = 4
        Me.grpEquipCompressorDriver.Text = "Driver"
        '
        'dtpEquipCompressorDriverLastOverhaul
        '
        Me.dtpEquipCompressorDriverLastOverhaul.Location = New System.Drawing.Point(346, 124)
        Me.dtpEquipCompressorDriverLastOverhaul.Size = New System.Drawing.Size(100, 20)
        Me.dtpEquipCompressorDriverLastOverhaul.Name = "dtpEquipCompressorDriverLastOverhaul"
        Me.dtpEquipCompressorDriverLastOverhaul.TabIndex = 0
        Me.dtpEquipCompressorDriverLastOverhaul.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorDriverLastOverhaul", True))
        '
        'dtpEquipCompressorDriverLastOilChange
        '
        Me.dtpEquipCompressorDriverLastOilChange.Location = New System.Drawing.Point(120, 124)
        Me.dtpEquipCompressorDriverLastOilChange.Size = New System.Drawing.Size(100, 20)
        Me.dtpEquipCompressorDriverLastOilChange.Name = "dtpEquipCompressorDriverLastOilChange"
        Me.dtpEquipCompressorDriverLastOilChange.TabIndex = 1
        Me.dtpEquipCompressorDriverLastOilChange.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorDriverLastOilChange", True))
        '
        'txtEquipCompressorDriverFuelRate
        '
        Me.txtEquipCompressorDriverFuelRate.Location = New System.Drawing.Point(120, 98)
        Me.txtEquipCompressorDriverFuelRate.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipCompressorDriverFuelRate.Name = "txtEquipCompressorDriverFuelRate"
        Me.txtEquipCompressorDriverFuelRate.TabIndex = 2
        Me.txtEquipCompressorDriverFuelRate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorFuelRate", True))
        '
        'txtEquipCompressorDriverMaxRPM
        '
        Me.txtEquipCompressorDriverMaxRPM.Location = New System.Drawing.Point(120, 72)
        Me.txtEquipCompressorDriverMaxRPM.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipCompressorDriverMaxRPM.Name = "txtEquipCompressorDriverMaxRPM"
        Me.txtEquipCompressorDriverMaxRPM.TabIndex = 3
        Me.txtEquipCompressorDriverMaxRPM.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorDriverMaxRPM", True))
        '
        'txtEquipCompressorDriverHP
        '
        Me.txtEquipCompressorDriverHP.Location = New System.Drawing.Point(346, 46)
        Me.txtEquipCompressorDriverHP.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipCompressorDriverHP.Name = "txtEquipCompressorDriverHP"
        Me.txtEquipCompressorDriverHP.TabIndex = 4
        Me.txtEquipCompressorDriverHP.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorDriverHorsePower", True))
        '
        'txtEquipCompressorDriverModel
        '
        Me.txtEquipCompressorDriverModel.Location = New System.Drawing.Point(120, 46)
        Me.txtEquipCompressorDriverModel.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipCompressorDriverModel.Name = "txtEquipCompressorDriverModel"
        Me.txtEquipCompressorDriverModel.TabIndex = 5
        Me.txtEquipCompressorDriverModel.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorDriverModel", True))
        '
        'txtEquipCompressorDriverMake
        '
        Me.txtEquipCompressorDriverMake.Location = New System.Drawing.Point(366, 20)
        Me.txtEquipCompressorDriverMake.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipCompressorDriverMake.Name = "txtEquipCompressorDriverMake"
        Me.txtEquipCompressorDriverMake.TabIndex = 6
        Me.txtEquipCompressorDriverMake.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorDriverMake", True))
        '
        'cboEquipCompressorDriverType
        '
        Me.cboEquipCompressorDriverType.Location = New System.Drawing.Point(120, 20)
        Me.cboEquipCompressorDriverType.Size = New System.Drawing.Size(120, 20)
        Me.cboEquipCompressorDriverType.Name = "cboEquipCompressorDriverType"
        Me.cboEquipCompressorDriverType.TabIndex = 7
        Me.cboEquipCompressorDriverType.Properties.Items.AddRange(New Object() {"ELECTRIC", "GAS"})
        Me.cboEquipCompressorDriverType.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorDriverType", True))
        '
        'pnlEquipSubPump
        '
        Me.pnlEquipSubPump.Controls.Add(Me.Label488)
        Me.pnlEquipSubPump.Controls.Add(Me.cboEquipmentSubPumpDate)
        Me.pnlEquipSubPump.Controls.Add(Me.btnAddSubPump)
        Me.pnlEquipSubPump.Controls.Add(Me.btnSaveSubPump)
        Me.pnlEquipSubPump.Controls.Add(Me.btnDeleteSubPump)
        Me.pnlEquipSubPump.Controls.Add(Me.grpEquipSubPump)
        Me.pnlEquipSubPump.AutoScroll = True
        Me.pnlEquipSubPump.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlEquipSubPump.Size = New System.Drawing.Size(1441, 224)
        Me.pnlEquipSubPump.Name = "pnlEquipSubPump"
        Me.pnlEquipSubPump.TabIndex = 0
        '
        'dtpEquipCompressorLastOverhaul
        '
        Me.dtpEquipCompressorLastOverhaul.Location = New System.Drawing.Point(344, 36)
        Me.dtpEquipCompressorLastOverhaul.Size = New System.Drawing.Size(100, 20)
        Me.dtpEquipCompressorLastOverhaul.Name = "dtpEquipCompressorLastOverhaul"
        Me.dtpEquipCompressorLastOverhaul.TabIndex = 5
        Me.dtpEquipCompressorLastOverhaul.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorLastOverhaul", True))
        '
        'dtpEquipCompressorLastOilChange
        '
        Me.dtpEquipCompressorLastOilChange.Location = New System.Drawing.Point(118, 36)
        Me.dtpEquipCompressorLastOilChange.Size = New System.Drawing.Size(100, 20)
        Me.dtpEquipCompressorLastOilChange.Name = "dtpEquipCompressorLastOilChange"
        Me.dtpEquipCompressorLastOilChange.TabIndex = 6
        Me.dtpEquipCompressorLastOilChange.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorLastOilChange", True))
        '
        'cboEquipPumpingUnitFuelBasis
        '
        Me.cboEquipPumpingUnitFuelBasis.Location = New System.Drawing.Point(346, 72)
        Me.cboEquipPumpingUnitFuelBasis.Size = New System.Drawing.Size(120, 20)
        Me.cboEquipPumpingUnitFuelBasis.Name = "cboEquipPumpingUnitFuelBasis"
        Me.cboEquipPumpingUnitFuelBasis.TabIndex = 2
        Me.cboEquipPumpingUnitFuelBasis.Properties.Items.AddRange(New Object() {"MMBTU/BHP-HR", "MCFD"})
        Me.cboEquipPumpingUnitFuelBasis.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitFuelBasis", True))
        '
        'cboEquipCompressorFuelBasis
        '
        Me.cboEquipCompressorFuelBasis.Location = New System.Drawing.Point(346, 72)
        Me.cboEquipCompressorFuelBasis.Size = New System.Drawing.Size(120, 20)
        Me.cboEquipCompressorFuelBasis.Name = "cboEquipCompressorFuelBasis"
        Me.cboEquipCompressorFuelBasis.TabIndex = 8
        Me.cboEquipCompressorFuelBasis.Properties.Items.AddRange(New Object() {"MMBTU/BHP-HR", "MCFD"})
        Me.cboEquipCompressorFuelBasis.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorFuelBasis", True))
        '
        'btnSaveSubPump
        '
        Me.btnSaveSubPump.Location = New System.Drawing.Point(381, 6)
        Me.btnSaveSubPump.Size = New System.Drawing.Size(75, 24)
        Me.btnSaveSubPump.Name = "btnSaveSubPump"
        Me.btnSaveSubPump.TabIndex = 0
        Me.btnSaveSubPump.Text = "Save"
        Me.btnSaveSubPump.UseVisualStyleBackColor = True
        '
        'btnDeleteSubPump
        '
        Me.btnDeleteSubPump.Location = New System.Drawing.Point(470, 6)
        Me.btnDeleteSubPump.Size = New System.Drawing.Size(75, 24)
        Me.btnDeleteSubPump.Name = "btnDeleteSubPump"
        Me.btnDeleteSubPump.TabIndex = 1
        Me.btnDeleteSubPump.Text = "Delete"
        Me.btnDeleteSubPump.UseVisualStyleBackColor = True
        '
        'cboEquipmentSubPumpDate
        '
        Me.cboEquipmentSubPumpDate.Location = New System.Drawing.Point(118, 6)
        Me.cboEquipmentSubPumpDate.Size = New System.Drawing.Size(160, 20)
        Me.cboEquipmentSubPumpDate.Name = "cboEquipmentSubPumpDate"
        Me.cboEquipmentSubPumpDate.TabIndex = 2
        Me.cboEquipmentSubPumpDate.Properties.DataSource = Me.m_bsEquipmentSubPump
        Me.cboEquipmentSubPumpDate.Properties.DisplayMember = "Date"
        Me.cboEquipmentSubPumpDate.Properties.ValueMember = "Date"
        Me.cboEquipmentSubPumpDate.Properties.NullText = ""
        Me.cboEquipmentSubPumpDate.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Date", "")})
        Me.cboEquipmentSubPumpDate.Properties.ShowHeader = False
        '
        'btnAddSubPump
        '
        Me.btnAddSubPump.Location = New System.Drawing.Point(292, 6)
        Me.btnAddSubPump.Size = New System.Drawing.Size(75, 24)
        Me.btnAddSubPump.Name = "btnAddSubPump"
        Me.btnAddSubPump.TabIndex = 3
        Me.btnAddSubPump.Text = "Add"
        Me.btnAddSubPump.UseVisualStyleBackColor = True
        '
        'grpEquipSubPump
        '
        Me.grpEquipSubPump.Controls.Add(Me.Label489)
        Me.grpEquipSubPump.Controls.Add(Me.txtSubPumpSettingDepth)
        Me.grpEquipSubPump.Controls.Add(Me.Label490)
        Me.grpEquipSubPump.Controls.Add(Me.txtSubPumpHP)
        Me.grpEquipSubPump.Controls.Add(Me.Label491)
        Me.grpEquipSubPump.Controls.Add(Me.txtSubPumpAmperage)
        Me.grpEquipSubPump.Controls.Add(Me.Label492)
        Me.grpEquipSubPump.Controls.Add(Me.txtSubPumpRequiredSurfaceVoltage)
        Me.grpEquipSubPump.Controls.Add(Me.Label493)
        Me.grpEquipSubPump.Controls.Add(Me.txtSubPumpDownholeEquipment)
        Me.grpEquipSubPump.Controls.Add(Me.Label494)
        Me.grpEquipSubPump.Controls.Add(Me.txtSubPumpSurfaceEquipment)
        Me.grpEquipSubPump.Controls.Add(Me.Label495)
        Me.grpEquipSubPump.Controls.Add(Me.txtSubPumpNotes)
        Me.grpEquipSubPump.Location = New System.Drawing.Point(559, 6)
        Me.grpEquipSubPump.Size = New System.Drawing.Size(864, 208)
        Me.grpEquipSubPump.Name = "grpEquipSubPump"
        Me.grpEquipSubPump.TabIndex = 4
        Me.grpEquipSubPump.Text = "Sub Pump"
        '
        'txtSubPumpAmperage
        '
        Me.txtSubPumpAmperage.Location = New System.Drawing.Point(120, 46)
        Me.txtSubPumpAmperage.Size = New System.Drawing.Size(100, 20)
        Me.txtSubPumpAmperage.Name = "txtSubPumpAmperage"
        Me.txtSubPumpAmperage.TabIndex = 0
        Me.txtSubPumpAmperage.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentSubPump, "SubPumpAmperage", True))
        '
        'txtSubPumpHP
        '
        Me.txtSubPumpHP.Location = New System.Drawing.Point(346, 20)
        Me.txtSubPumpHP.Size = New System.Drawing.Size(100, 20)
        Me.txtSubPumpHP.Name = "txtSubPumpHP"
        Me.txtSubPumpHP.TabIndex = 1
        Me.txtSubPumpHP.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentSubPump, "SubPumpHP", True))
        '
        'txtSubPumpRequiredSurfaceVoltage
        '
        Me.txtSubPumpRequiredSurfaceVoltage.Location = New System.Drawing.Point(346, 46)
        Me.txtSubPumpRequiredSurfaceVoltage.Size = New System.Drawing.Size(100, 20)
        Me.txtSubPumpRequiredSurfaceVoltage.Name = "txtSubPumpRequiredSurfaceVoltage"
        Me.txtSubPumpRequiredSurfaceVoltage.TabIndex = 2
        Me.txtSubPumpRequiredSurfaceVoltage.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentSubPump, "SubPumpRequiredSurfaceVoltage", True))
        '
        'txtSubPumpSettingDepth
        '
        Me.txtSubPumpSettingDepth.Location = New System.Drawing.Point(120, 20)
        Me.txtSubPumpSettingDepth.Size = New System.Drawing.Size(100, 20)
        Me.txtSubPumpSettingDepth.Name = "txtSubPumpSettingDepth"
        Me.txtSubPumpSettingDepth.TabIndex = 3
        Me.txtSubPumpSettingDepth.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentSubPump, "SubPumpSettingDepth", True))
        '
        'txtSubPumpNotes
        '
        Me.txtSubPumpNotes.Location = New System.Drawing.Point(120, 138)
        Me.txtSubPumpNotes.Size = New System.Drawing.Size(300, 60)
        Me.txtSubPumpNotes.Name = "txtSubPumpNotes"
        Me.txtSubPumpNotes.TabIndex = 4
        Me.txtSubPumpNotes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentSubPump, "SubPumpNotes", True))
        '
        'txtSubPumpSurfaceEquipment
        '
        Me.txtSubPumpSurfaceEquipment.Location = New System.Drawing.Point(546, 72)
        Me.txtSubPumpSurfaceEquipment.Size = New System.Drawing.Size(300, 60)
        Me.txtSubPumpSurfaceEquipment.Name = "txtSubPumpSurfaceEquipment"
        Me.txtSubPumpSurfaceEquipment.TabIndex = 5
        Me.txtSubPumpSurfaceEquipment.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentSubPump, "SubPumpSurfaceEquipment", True))
        '
        'm_txtRunTicketOpenGaugeInch
        '
        Me.m_txtRunTicketOpenGaugeInch.Location = New System.Drawing.Point(88, 0)
        Me.m_txtRunTicketOpenGaugeInch.Size = New System.Drawing.Size(40, 20)
        Me.m_txtRunTicketOpenGaugeInch.Name = "m_txtRunTicketOpenGaugeInch"
        Me.m_txtRunTicketOpenGaugeInch.TabIndex = 0
        '
        'cboRunTicketTankNumber
        '
        Me.cboRunTicketTankNumber.Location = New System.Drawing.Point(85, 46)
        Me.cboRunTicketTankNumber.Size = New System.Drawing.Size(55, 20)
        Me.cboRunTicketTankNumber.Name = "cboRunTicketTankNumber"
        Me.cboRunTicketTankNumber.TabIndex = 0
        Me.cboRunTicketTankNumber.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cboRunTicketTankNumber.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "TankNumber", True))
        '
        'cboActualTicketDate
        '
        Me.cboActualTicketDate.Location = New System.Drawing.Point(120, 20)
        Me.cboActualTicketDate.Size = New System.Drawing.Size(120, 20)
        Me.cboActualTicketDate.Name = "cboActualTicketDate"
        Me.cboActualTicketDate.TabIndex = 0
        Me.cboActualTicketDate.Properties.Items.AddRange(New Object() {"CURRENT", "PREVIOUS"})
        '
        'txtCompFuel
        '
        Me.txtCompFuel.Location = New System.Drawing.Point(344, 136)
        Me.txtCompFuel.Size = New System.Drawing.Size(100, 20)
        Me.txtCompFuel.Name = "txtCompFuel"
        Me.txtCompFuel.TabIndex = 0
        Me.txtCompFuel.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "CompFuel", True))
        '
        'grpDailyCompressorDriverInfo
        '
        Me.grpDailyCompressorDriverInfo.Controls.Add(Me.Label258)
        Me.grpDailyCompressorDriverInfo.Controls.Add(Me.lblDailyCompressorType)
        Me.grpDailyCompressorDriverInfo.Controls.Add(Me.Label276)
        Me.grpDailyCompressorDriverInfo.Controls.Add(Me.lblDailyCompressorDriverType)
        Me.grpDailyCompressorDriverInfo.Controls.Add(Me.Label259)
        Me.grpDailyCompressorDriverInfo.Controls.Add(Me.lblDailyCompressorModel)
        Me.grpDailyCompressorDriverInfo.Controls.Add(Me.Label270)
        Me.grpDailyCompressorDriverInfo.Controls.Add(Me.lblDailyCompressorHp)
        Me.grpDailyCompressorDriverInfo.Controls.Add(Me.Label279)
        Me.grpDailyCompressorDriverInfo.Controls.Add(Me.lblDailyCompressorLastCompOilChange)
        Me.grpDailyCompressorDriverInfo.Controls.Add(Me.btnCompOilChange)
        Me.grpDailyCompressorDriverInfo.Controls.Add(Me.btnCompEngineOilChange)
        Me.grpDailyCompressorDriverInfo.Location = New System.Drawing.Point(530, 214)
        Me.grpDailyCompressorDriverInfo.Size = New System.Drawing.Size(562, 100)
        Me.grpDailyCompressorDriverInfo.Name = "grpDailyCompressorDriverInfo"
        Me.grpDailyCompressorDriverInfo.TabIndex = 1
        Me.grpDailyCompressorDriverInfo.Text = "Compressor Driver"
        '
        'btnCompAutofill
        '
        Me.btnCompAutofill.Location = New System.Drawing.Point(432, 214)
        Me.btnCompAutofill.Size = New System.Drawing.Size(84, 24)
        Me.btnCompAutofill.Name = "btnCompAutofill"
        Me.btnCompAutofill.TabIndex = 2
        Me.btnCompAutofill.Text = "Autofill"
        Me.btnCompAutofill.UseVisualStyleBackColor = True
        '
        'm_dxErrorProvider
        '
        Me.m_dxErrorProvider.ContainerControl = Me
        '
        'txtOpenReading
        '
        Me.txtOpenReading.Location = New System.Drawing.Point(95, 0)
        Me.txtOpenReading.Size = New System.Drawing.Size(80, 20)
        Me.txtOpenReading.Name = "txtOpenReading"
        Me.txtOpenReading.TabIndex = 0
        Me.txtOpenReading.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "OpenReading", True))
        '
        'txtCloseReading
        '
        Me.txtCloseReading.Location = New System.Drawing.Point(95, 22)
        Me.txtCloseReading.Size = New System.Drawing.Size(80, 20)
        Me.txtCloseReading.Name = "txtCloseReading"
        Me.txtCloseReading.TabIndex = 1
        Me.txtCloseReading.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "CloseReading", True))
        '
        'txtSubPumpDownholeEquipment
        '
        Me.txtSubPumpDownholeEquipment.Location = New System.Drawing.Point(120, 72)
        Me.txtSubPumpDownholeEquipment.Size = New System.Drawing.Size(300, 60)
        Me.txtSubPumpDownholeEquipment.Name = "txtSubPumpDownholeEquipment"
        Me.txtSubPumpDownholeEquipment.TabIndex = 6
        Me.txtSubPumpDownholeEquipment.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentSubPump, "SubPumpDownholeEquipment", True))
        '
        'btnSaveEquipWell
        '
        Me.btnSaveEquipWell.Location = New System.Drawing.Point(381, 6)
        Me.btnSaveEquipWell.Size = New System.Drawing.Size(75, 24)
        Me.btnSaveEquipWell.Name = "btnSaveEquipWell"
        Me.btnSaveEquipWell.TabIndex = 0
        Me.btnSaveEquipWell.Text = "Save"
        Me.btnSaveEquipWell.UseVisualStyleBackColor = True
        '
        'btnDeleteEquipWell
        '
        Me.btnDeleteEquipWell.Location = New System.Drawing.Point(470, 6)
        Me.btnDeleteEquipWell.Size = New System.Drawing.Size(75, 24)
        Me.btnDeleteEquipWell.Name = "btnDeleteEquipWell"
        Me.btnDeleteEquipWell.TabIndex = 1
        Me.btnDeleteEquipWell.Text = "Delete"
        Me.btnDeleteEquipWell.UseVisualStyleBackColor = True
        '
        'cboEquipmentWellDate
        '
        Me.cboEquipmentWellDate.Location = New System.Drawing.Point(118, 6)
        Me.cboEquipmentWellDate.Size = New System.Drawing.Size(160, 20)
        Me.cboEquipmentWellDate.Name = "cboEquipmentWellDate"
        Me.cboEquipmentWellDate.TabIndex = 2
        Me.cboEquipmentWellDate.Properties.DataSource = Me.m_bsEquipmentWell
        Me.cboEquipmentWellDate.Properties.DisplayMember = "Date"
        Me.cboEquipmentWellDate.Properties.ValueMember = "Date"
        Me.cboEquipmentWellDate.Properties.NullText = ""
        Me.cboEquipmentWellDate.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Date", "")})
        Me.cboEquipmentWellDate.Properties.ShowHeader = False
        '
        'btnAddEquipWell
        '
        Me.btnAddEquipWell.Location = New System.Drawing.Point(292, 6)
        Me.btnAddEquipWell.Size = New System.Drawing.Size(75, 24)
        Me.btnAddEquipWell.Name = "btnAddEquipWell"
        Me.btnAddEquipWell.TabIndex = 3
        Me.btnAddEquipWell.Text = "Add"
        Me.btnAddEquipWell.UseVisualStyleBackColor = True
        '
        'WellZoneTextEdit
        '
        Me.WellZoneTextEdit.Location = New System.Drawing.Point(120, 20)
        Me.WellZoneTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.WellZoneTextEdit.Name = "WellZoneTextEdit"
        Me.WellZoneTextEdit.TabIndex = 0
        Me.WellZoneTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentWell, "WellZone", True))
        '
        'WellPackerDescMemoEdit
        '
        Me.WellPackerDescMemoEdit.Location = New System.Drawing.Point(120, 112)
        Me.WellPackerDescMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.WellPackerDescMemoEdit.Name = "WellPackerDescMemoEdit"
        Me.WellPackerDescMemoEdit.TabIndex = 1
        Me.WellPackerDescMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentWell, "WellPackerDesc", True))
        '
        'WellCasingDescMemoEdit
        '
        Me.WellCasingDescMemoEdit.Location = New System.Drawing.Point(546, 46)
        Me.WellCasingDescMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.WellCasingDescMemoEdit.Name = "WellCasingDescMemoEdit"
        Me.WellCasingDescMemoEdit.TabIndex = 2
        Me.WellCasingDescMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentWell, "WellCasingDesc", True))
        '
        'WellTubingDescMemoEdit
        '
        Me.WellTubingDescMemoEdit.Location = New System.Drawing.Point(120, 46)
        Me.WellTubingDescMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.WellTubingDescMemoEdit.Name = "WellTubingDescMemoEdit"
        Me.WellTubingDescMemoEdit.TabIndex = 3
        Me.WellTubingDescMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentWell, "WellTubingDesc", True))
        '
        'WellCasingHeadMemoEdit
        '
        Me.WellCasingHeadMemoEdit.Location = New System.Drawing.Point(120, 178)
        Me.WellCasingHeadMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.WellCasingHeadMemoEdit.Name = "WellCasingHeadMemoEdit"
        Me.WellCasingHeadMemoEdit.TabIndex = 4
        Me.WellCasingHeadMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentWell, "WellCasingHead", True))
        '
        'WellTubingHeadMemoEdit
        '
        Me.WellTubingHeadMemoEdit.Location = New System.Drawing.Point(546, 112)
        Me.WellTubingHeadMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.WellTubingHeadMemoEdit.Name = "WellTubingHeadMemoEdit"
        Me.WellTubingHeadMemoEdit.TabIndex = 5
        Me.WellTubingHeadMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentWell, "WellTubingHead", True))
        '
        'WellPerforationsTextEdit
        '
        Me.WellPerforationsTextEdit.Location = New System.Drawing.Point(346, 20)
        Me.WellPerforationsTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.WellPerforationsTextEdit.Name = "WellPerforationsTextEdit"
        Me.WellPerforationsTextEdit.TabIndex = 6
        Me.WellPerforationsTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentWell, "WellPerforations", True))
        '
        'btnSaveEquipNotes
        '
        Me.btnSaveEquipNotes.Location = New System.Drawing.Point(381, 6)
        Me.btnSaveEquipNotes.Size = New System.Drawing.Size(75, 24)
        Me.btnSaveEquipNotes.Name = "btnSaveEquipNotes"
        Me.btnSaveEquipNotes.TabIndex = 0
        Me.btnSaveEquipNotes.Text = "Save"
        Me.btnSaveEquipNotes.UseVisualStyleBackColor = True
        '
        'btnDeleteEquipNotes
        '
        Me.btnDeleteEquipNotes.Location = New System.Drawing.Point(470, 6)
        Me.btnDeleteEquipNotes.Size = New System.Drawing.Size(75, 24)
        Me.btnDeleteEquipNotes.Name = "btnDeleteEquipNotes"
        Me.btnDeleteEquipNotes.TabIndex = 1
        Me.btnDeleteEquipNotes.Text = "Delete"
        Me.btnDeleteEquipNotes.UseVisualStyleBackColor = True
        '
        'cboEquipmentNotesDate
        '
        Me.cboEquipmentNotesDate.Location = New System.Drawing.Point(118, 6)
        Me.cboEquipmentNotesDate.Size = New System.Drawing.Size(160, 20)
        Me.cboEquipmentNotesDate.Name = "cboEquipmentNotesDate"
        Me.cboEquipmentNotesDate.TabIndex = 2
        Me.cboEquipmentNotesDate.Properties.DataSource = Me.m_bsEquipmentOther
        Me.cboEquipmentNotesDate.Properties.DisplayMember = "Date"
        Me.cboEquipmentNotesDate.Properties.ValueMember = "Date"
        Me.cboEquipmentNotesDate.Properties.NullText = ""
        Me.cboEquipmentNotesDate.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Date", "")})
        Me.cboEquipmentNotesDate.Properties.ShowHeader = False
        '
        'btnAddEquipNotes
        '
        Me.btnAddEquipNotes.Location = New System.Drawing.Point(292, 6)
        Me.btnAddEquipNotes.Size = New System.Drawing.Size(75, 24)
        Me.btnAddEquipNotes.Name = "btnAddEquipNotes"
        Me.btnAddEquipNotes.TabIndex = 3
        Me.btnAddEquipNotes.Text = "Add"
        Me.btnAddEquipNotes.UseVisualStyleBackColor = True
        '
        'btnSaveEquipOther
        '
        Me.btnSaveEquipOther.Location = New System.Drawing.Point(381, 6)
        Me.btnSaveEquipOther.Size = New System.Drawing.Size(75, 24)
        Me.btnSaveEquipOther.Name = "btnSaveEquipOther"
        Me.btnSaveEquipOther.TabIndex = 0
        Me.btnSaveEquipOther.Text = "Save"
        Me.btnSaveEquipOther.UseVisualStyleBackColor = True
        '
        'btnDeleteEquipOther
        '
        Me.btnDeleteEquipOther.Location = New System.Drawing.Point(470, 6)
        Me.btnDeleteEquipOther.Size = New System.Drawing.Size(75, 24)
        Me.btnDeleteEquipOther.Name = "btnDeleteEquipOther"
        Me.btnDeleteEquipOther.TabIndex = 1
        Me.btnDeleteEquipOther.Text = "Delete"
        Me.btnDeleteEquipOther.UseVisualStyleBackColor = True
        '
        'cboEquipmentOtherDate
        '
        Me.cboEquipmentOtherDate.Location = New System.Drawing.Point(118, 6)
        Me.cboEquipmentOtherDate.Size = New System.Drawing.Size(160, 20)
        Me.cboEquipmentOtherDate.Name = "cboEquipmentOtherDate"
        Me.cboEquipmentOtherDate.TabIndex = 2
        Me.cboEquipmentOtherDate.Properties.DataSource = Me.m_bsEquipmentOther
        Me.cboEquipmentOtherDate.Properties.DisplayMember = "Date"
        Me.cboEquipmentOtherDate.Properties.ValueMember = "Date"
        Me.cboEquipmentOtherDate.Properties.NullText = ""
        Me.cboEquipmentOtherDate.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Date", "")})
        Me.cboEquipmentOtherDate.Properties.ShowHeader = False
        '
        'btnAddEquipOther
        '
        Me.btnAddEquipOther.Location = New System.Drawing.Point(292, 6)
        Me.btnAddEquipOther.Size = New System.Drawing.Size(75, 24)
        Me.btnAddEquipOther.Name = "btnAddEquipOther"
        Me.btnAddEquipOther.TabIndex = 3
        Me.btnAddEquipOther.Text = "Add"
        Me.btnAddEquipOther.UseVisualStyleBackColor = True
        '
        'OtherTransPumpsMemoEdit
        '
        Me.OtherTransPumpsMemoEdit.Location = New System.Drawing.Point(120, 112)
        Me.OtherTransPumpsMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.OtherTransPumpsMemoEdit.Name = "OtherTransPumpsMemoEdit"
        Me.OtherTransPumpsMemoEdit.TabIndex = 0
        Me.OtherTransPumpsMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentOther, "OtherTransPumps", True))
        '
        'OtherTreatersMemoEdit
        '
        Me.OtherTreatersMemoEdit.Location = New System.Drawing.Point(120, 46)
        Me.OtherTreatersMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.OtherTreatersMemoEdit.Name = "OtherTreatersMemoEdit"
        Me.OtherTreatersMemoEdit.TabIndex = 1
        Me.OtherTreatersMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentOther, "OtherTreaters", True))
        '
        'btnCalcPumpEfficiencyWelltest
        '
        Me.btnCalcPumpEfficiencyWelltest.Location = New System.Drawing.Point(6, 384)
        Me.btnCalcPumpEfficiencyWelltest.Size = New System.Drawing.Size(140, 24)
        Me.btnCalcPumpEfficiencyWelltest.Name = "btnCalcPumpEfficiencyWelltest"
        Me.btnCalcPumpEfficiencyWelltest.TabIndex = 0
        Me.btnCalcPumpEfficiencyWelltest.Text = "Pump Efficiency"
        Me.btnCalcPumpEfficiencyWelltest.UseVisualStyleBackColor = True
        '
        'Label248
        '
        Me.Label248.Location = New System.Drawing.Point(6, 205)
        Me.Label248.Size = New System.Drawing.Size(108, 17)
        Me.Label248.Name = "Label248"
        Me.Label248.TabIndex = 1
        Me.Label248.Text = "Test Date :"
        '
        'lblPumpEfficiency
        '
        Me.lblPumpEfficiency.Location = New System.Drawing.Point(272, 384)
        Me.lblPumpEfficiency.Size = New System.Drawing.Size(100, 17)
        Me.lblPumpEfficiency.Name = "lblPumpEfficiency"
        Me.lblPumpEfficiency.TabIndex = 2
        Me.lblPumpEfficiency.Text = ""
        Me.lblPumpEfficiency.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPumpEfficiency.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailyWellTest, "PumpEfficiency", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        '
        'Label253
        '
        Me.Label253.Location = New System.Drawing.Point(458, 231)
        Me.Label253.Size = New System.Drawing.Size(108, 17)
        Me.Label253.Name = "Label253"
        Me.Label253.TabIndex = 3
        Me.Label253.Text = "Bo :"
        '
        'Label252
        '
        Me.Label252.Location = New System.Drawing.Point(232, 231)
        Me.Label252.Size = New System.Drawing.Size(108, 17)
        Me.Label252.Name = "Label252"
        Me.Label252.TabIndex = 4
        Me.Label252.Text = "Oil Cut :"
        '
        'Label251
        '
        Me.Label251.Location = New System.Drawing.Point(6, 231)
        Me.Label251.Size = New System.Drawing.Size(108, 17)
        Me.Label251.Name = "Label251"
        Me.Label251.TabIndex = 5
        Me.Label251.Text = "Total Fluid :"
        '
        'Label249
        '
        Me.Label249.Location = New System.Drawing.Point(416, 205)
        Me.Label249.Size = New System.Drawing.Size(108, 17)
        Me.Label249.Name = "Label249"
        Me.Label249.TabIndex = 6
        Me.Label249.Text = "Hours :"
        '
        'txtEquipGasMeterBTUFactor
        '
        Me.txtEquipGasMeterBTUFactor.Location = New System.Drawing.Point(344, 114)
        Me.txtEquipGasMeterBTUFactor.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterBTUFactor.Name = "txtEquipGasMeterBTUFactor"
        Me.txtEquipGasMeterBTUFactor.TabIndex = 0
        Me.txtEquipGasMeterBTUFactor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "BTUFactor", True))
        '
        'm_bsDailyCompressorCondReason
        '
        Me.m_bsDailyCompressorCondReason.DataMember = "CondReasonLookup"
        Me.m_bsDailyCompressorCondReason.DataSource = Me.m_dsWinPumperPal
        '
        'cboEquipGasMeterCalcType
        '
        Me.cboEquipGasMeterCalcType.Location = New System.Drawing.Point(570, 114)
        Me.cboEquipGasMeterCalcType.Size = New System.Drawing.Size(150, 21)
        Me.cboEquipGasMeterCalcType.Name = "cboEquipGasMeterCalcType"
        Me.cboEquipGasMeterCalcType.TabIndex = 1
        Me.cboEquipGasMeterCalcType.Items.AddRange(New Object() {"SIMPLE", "ADVANCED"})
        Me.cboEquipGasMeterCalcType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentGasMeter, "CalcType", True))
        '
        'lblEquipGasMeterCalcType
        '
        Me.lblEquipGasMeterCalcType.Location = New System.Drawing.Point(458, 117)
        Me.lblEquipGasMeterCalcType.Size = New System.Drawing.Size(108, 17)
        Me.lblEquipGasMeterCalcType.Name = "lblEquipGasMeterCalcType"
        Me.lblEquipGasMeterCalcType.TabIndex = 2
        Me.lblEquipGasMeterCalcType.Text = "Calc Type :"
        '
        'lblBetaRatio2
        '
        Me.lblBetaRatio2.Location = New System.Drawing.Point(340, 49)
        Me.lblBetaRatio2.Size = New System.Drawing.Size(108, 17)
        Me.lblBetaRatio2.Name = "lblBetaRatio2"
        Me.lblBetaRatio2.TabIndex = 0
        Me.lblBetaRatio2.Text = "Beta Ratio :"
        '
        'lblDailyCompressorLastCompOilChange
        '
        Me.lblDailyCompressorLastCompOilChange.Location = New System.Drawing.Point(120, 66)
        Me.lblDailyCompressorLastCompOilChange.Size = New System.Drawing.Size(100, 17)
        Me.lblDailyCompressorLastCompOilChange.Name = "lblDailyCompressorLastCompOilChange"
        Me.lblDailyCompressorLastCompOilChange.TabIndex = 0
        Me.lblDailyCompressorLastCompOilChange.Text = ""
        Me.lblDailyCompressorLastCompOilChange.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDailyCompressorLastCompOilChange.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentCompressor, "CompressorLastOilChange", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        '
        'Label258
        '
        Me.Label258.Location = New System.Drawing.Point(8, 23)
        Me.Label258.Size = New System.Drawing.Size(108, 17)
        Me.Label258.Name = "Label258"
        Me.Label258.TabIndex = 1
        Me.Label258.Text = "Type :"
        '
        'lblDailyCompressorHp
        '
        Me.lblDailyCompressorHp.Location = New System.Drawing.Point(346, 43)
        Me.lblDailyCompressorHp.Size = New System.Drawing.Size(100, 17)
        Me.lblDailyCompressorHp.Name = "lblDailyCompressorHp"
        Me.lblDailyCompressorHp.TabIndex = 2
        Me.lblDailyCompressorHp.Text = ""
        Me.lblDailyCompressorHp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDailyCompressorHp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentCompressor, "CompressorDriverHorsePower", True))
        '
        'Label276
        '
        Me.Label276.Location = New System.Drawing.Point(234, 23)
        Me.Label276.Size = New System.Drawing.Size(108, 17)
        Me.Label276.Name = "Label276"
        Me.Label276.TabIndex = 3
        Me.Label276.Text = "Driver Type :"
        '
        'lblDailyCompressorDriverType
        '
        Me.lblDailyCompressorDriverType.Location = New System.Drawing.Point(346, 20)
        Me.lblDailyCompressorDriverType.Size = New System.Drawing.Size(100, 17)
        Me.lblDailyCompressorDriverType.Name = "lblDailyCompressorDriverType"
        Me.lblDailyCompressorDriverType.TabIndex = 4
        Me.lblDailyCompressorDriverType.Text = ""
        Me.lblDailyCompressorDriverType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDailyCompressorDriverType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentCompressor, "CompressorDriverType", True))
        '
        'Label259
        '
        Me.Label259.Location = New System.Drawing.Point(8, 46)
        Me.Label259.Size = New System.Drawing.Size(108, 17)
        Me.Label259.Name = "Label259"
        Me.Label259.TabIndex = 5
        Me.Label259.Text = "Model :"
        '
        'btnCompOilChange
        '
        Me.btnCompOilChange.Location = New System.Drawing.Point(234, 66)
        Me.btnCompOilChange.Size = New System.Drawing.Size(140, 24)
        Me.btnCompOilChange.Name = "btnCompOilChange"
        Me.btnCompOilChange.TabIndex = 6
        Me.btnCompOilChange.Text = "Comp Oil Change"
        Me.btnCompOilChange.UseVisualStyleBackColor = True
        '
        'btnCompEngineOilChange
        '
        Me.btnCompEngineOilChange.Location = New System.Drawing.Point(388, 66)
        Me.btnCompEngineOilChange.Size = New System.Drawing.Size(156, 24)
        Me.btnCompEngineOilChange.Name = "btnCompEngineOilChange"
        Me.btnCompEngineOilChange.TabIndex = 7
        Me.btnCompEngineOilChange.Text = "Engine Oil Change"
        Me.btnCompEngineOilChange.UseVisualStyleBackColor = True
        '
        'txtCompressorType
        '
        Me.txtCompressorType.Location = New System.Drawing.Point(671, 6)
        Me.txtCompressorType.Size = New System.Drawing.Size(120, 20)
        Me.txtCompressorType.Name = "txtCompressorType"
        Me.txtCompressorType.TabIndex = 7
        Me.txtCompressorType.Properties.Items.AddRange(New Object() {"RECIP"})
        Me.txtCompressorType.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorType", True))
        '
        'txtCompressorUnitNo
        '
        Me.txtCompressorUnitNo.Location = New System.Drawing.Point(917, 6)
        Me.txtCompressorUnitNo.Size = New System.Drawing.Size(100, 20)
        Me.txtCompressorUnitNo.Name = "txtCompressorUnitNo"
        Me.txtCompressorUnitNo.TabIndex = 8
        Me.txtCompressorUnitNo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorUnitNo", True))
        '
        'pnlEquipCompressorRecipInfo
        '
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label474)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorMakeTextEdit)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label475)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorModelTextEdit)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label476)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorStrokeTextEdit)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label477)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorMaxRPMTextEdit)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label478)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorCylStage1DiaTextEdit)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label479)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorCylStage1TypeLookUpEdit)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label480)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorCylStage1NumberTextEdit)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label481)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorCylStage2DiaTextEdit)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label482)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorCylStage2TypeLookUpEdit)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label483)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorCylStage2NumberTextEdit)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label484)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorCylStage3DiaTextEdit)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label485)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorCylStage3TypeLookUpEdit)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.Label486)
        Me.pnlEquipCompressorRecipInfo.Controls.Add(Me.CompressorCylStage3NumberTextEdit)
        Me.pnlEquipCompressorRecipInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlEquipCompressorRecipInfo.Location = New System.Drawing.Point(956, 36)
        Me.pnlEquipCompressorRecipInfo.Size = New System.Drawing.Size(748, 140)
        Me.pnlEquipCompressorRecipInfo.Name = "pnlEquipCompressorRecipInfo"
        Me.pnlEquipCompressorRecipInfo.TabIndex = 9
        '
        'lblDailyCompressorModel
        '
        Me.lblDailyCompressorModel.Location = New System.Drawing.Point(120, 43)
        Me.lblDailyCompressorModel.Size = New System.Drawing.Size(100, 17)
        Me.lblDailyCompressorModel.Name = "lblDailyCompressorModel"
        Me.lblDailyCompressorModel.TabIndex = 8
        Me.lblDailyCompressorModel.Text = ""
        Me.lblDailyCompressorModel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDailyCompressorModel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentCompressor, "CompressorDriverModel", True))
        '
        'Label270
        '
        Me.Label270.Location = New System.Drawing.Point(234, 46)
        Me.Label270.Size = New System.Drawing.Size(108, 17)
        Me.Label270.Name = "Label270"
        Me.Label270.TabIndex = 9
        Me.Label270.Text = "Hp :"
        '
        'lblDailyCompressorType
        '
        Me.lblDailyCompressorType.Location = New System.Drawing.Point(120, 20)
        Me.lblDailyCompressorType.Size = New System.Drawing.Size(100, 17)
        Me.lblDailyCompressorType.Name = "lblDailyCompressorType"
        Me.lblDailyCompressorType.TabIndex = 10
        Me.lblDailyCompressorType.Text = ""
        Me.lblDailyCompressorType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDailyCompressorType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentCompressor, "CompressorType", True))
        '
        'Label279
        '
        Me.Label279.Location = New System.Drawing.Point(8, 69)
        Me.Label279.Size = New System.Drawing.Size(108, 17)
        Me.Label279.Name = "Label279"
        Me.Label279.TabIndex = 11
        Me.Label279.Text = "Last Oil Change :"
        '
        'chkEquipCompressorFuelMetered
        '
        Me.chkEquipCompressorFuelMetered.Location = New System.Drawing.Point(234, 98)
        Me.chkEquipCompressorFuelMetered.Size = New System.Drawing.Size(170, 19)
        Me.chkEquipCompressorFuelMetered.Name = "chkEquipCompressorFuelMetered"
        Me.chkEquipCompressorFuelMetered.TabIndex = 9
        Me.chkEquipCompressorFuelMetered.Properties.Caption = "Fuel Metered"
        Me.chkEquipCompressorFuelMetered.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorFuelMetered", True))
        '
        'dtpDailyDehydTime
        '
        Me.dtpDailyDehydTime.Location = New System.Drawing.Point(118, 6)
        Me.dtpDailyDehydTime.Size = New System.Drawing.Size(100, 20)
        Me.dtpDailyDehydTime.Name = "dtpDailyDehydTime"
        Me.dtpDailyDehydTime.TabIndex = 0
        Me.dtpDailyDehydTime.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDehydrator, "Time", True))
        '
        'txtDailyDehydComments
        '
        Me.txtDailyDehydComments.Location = New System.Drawing.Point(118, 110)
        Me.txtDailyDehydComments.Size = New System.Drawing.Size(300, 40)
        Me.txtDailyDehydComments.Name = "txtDailyDehydComments"
        Me.txtDailyDehydComments.TabIndex = 1
        Me.txtDailyDehydComments.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDehydrator, "Comments", True))
        '
        'cboWaterHaulTankNumber
        '
        Me.cboWaterHaulTankNumber.Location = New System.Drawing.Point(120, 47)
        Me.cboWaterHaulTankNumber.Size = New System.Drawing.Size(120, 20)
        Me.cboWaterHaulTankNumber.Name = "cboWaterHaulTankNumber"
        Me.cboWaterHaulTankNumber.TabIndex = 0
        Me.cboWaterHaulTankNumber.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cboWaterHaulTankNumber.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWaterHauls, "TankNumber", True))
        '
        'lTkNo
        '
        Me.lTkNo.Name = "lTkNo"
        Me.lTkNo.DataPropertyName = "TankNumber"
        Me.lTkNo.HeaderText = "Tank"
        '
        'lTktType
        '
        Me.lTktType.Name = "lTktType"
        Me.lTktType.DataPropertyName = "TicketType"
        Me.lTktType.HeaderText = "Type"
        '
        'lTktNo
        '
        Me.lTktNo.Name = "lTktNo"
        Me.lTktNo.DataPropertyName = "TicketNumber"
        Me.lTktNo.HeaderText = "Ticket #"
        '
        'lOpen
        '
        Me.lOpen.Name = "lOpen"
        Me.lOpen.DataPropertyName = "OpenGauge"
        Me.lOpen.HeaderText = "Open"
        '
        'lClose
        '
        Me.lClose.Name = "lClose"
        Me.lClose.DataPropertyName = "CloseGauge"
        Me.lClose.HeaderText = "Close"
        '
        'lBbls
        '
        Me.lBbls.Name = "lBbls"
        Me.lBbls.DataPropertyName = "Bbls"
        Me.lBbls.HeaderText = "Bbls"
        '
        'TicketTimeDataGridViewTextBoxColumn1
        '
        Me.TicketTimeDataGridViewTextBoxColumn1.Name = "TicketTimeDataGridViewTextBoxColumn1"
        Me.TicketTimeDataGridViewTextBoxColumn1.DataPropertyName = "TicketTime"
        Me.TicketTimeDataGridViewTextBoxColumn1.HeaderText = "Ticket Time"
        Me.TicketTimeDataGridViewTextBoxColumn1.Visible = False
        '
        'DateDataGridViewTextBoxColumn1
        '
        Me.DateDataGridViewTextBoxColumn1.Name = "DateDataGridViewTextBoxColumn1"
        Me.DateDataGridViewTextBoxColumn1.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn1.Visible = False
        '
        'DispositionCodeDataGridViewTextBoxColumn1
        '
        Me.DispositionCodeDataGridViewTextBoxColumn1.Name = "DispositionCodeDataGridViewTextBoxColumn1"
        Me.DispositionCodeDataGridViewTextBoxColumn1.DataPropertyName = "DispositionCode"
        Me.DispositionCodeDataGridViewTextBoxColumn1.HeaderText = "Disposition Code"
        Me.DispositionCodeDataGridViewTextBoxColumn1.Visible = False
        '
        'PropertyNumberDataGridViewTextBoxColumn2
        '
        Me.PropertyNumberDataGridViewTextBoxColumn2.Name = "PropertyNumberDataGridViewTextBoxColumn2"
        Me.PropertyNumberDataGridViewTextBoxColumn2.DataPropertyName = "PropertyNumber"
        Me.PropertyNumberDataGridViewTextBoxColumn2.HeaderText = "Property Number"
        Me.PropertyNumberDataGridViewTextBoxColumn2.Visible = False
        '
        'cboCompressorMechReasonDowntimeCode
        '
        Me.cboCompressorMechReasonDowntimeCode.Location = New System.Drawing.Point(344, 162)
        Me.cboCompressorMechReasonDowntimeCode.Size = New System.Drawing.Size(160, 20)
        Me.cboCompressorMechReasonDowntimeCode.Name = "cboCompressorMechReasonDowntimeCode"
        Me.cboCompressorMechReasonDowntimeCode.TabIndex = 3
        Me.cboCompressorMechReasonDowntimeCode.Properties.DataSource = Me.m_bsDailyCompressorMechReason
        Me.cboCompressorMechReasonDowntimeCode.Properties.DisplayMember = "DisplayMember"
        Me.cboCompressorMechReasonDowntimeCode.Properties.ValueMember = "LookupCode"
        Me.cboCompressorMechReasonDowntimeCode.Properties.NullText = ""
        Me.cboCompressorMechReasonDowntimeCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.cboCompressorMechReasonDowntimeCode.Properties.ShowHeader = False
        Me.cboCompressorMechReasonDowntimeCode.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "MechDowntimeReason", True))
        '
        'cboCompressorCondReasonDowntimeCode
        '
        Me.cboCompressorCondReasonDowntimeCode.Location = New System.Drawing.Point(344, 188)
        Me.cboCompressorCondReasonDowntimeCode.Size = New System.Drawing.Size(160, 20)
        Me.cboCompressorCondReasonDowntimeCode.Name = "cboCompressorCondReasonDowntimeCode"
        Me.cboCompressorCondReasonDowntimeCode.TabIndex = 4
        Me.cboCompressorCondReasonDowntimeCode.Properties.DataSource = Me.m_bsDailyCompressorCondReason
        Me.cboCompressorCondReasonDowntimeCode.Properties.DisplayMember = "DisplayMember"
        Me.cboCompressorCondReasonDowntimeCode.Properties.ValueMember = "LookupCode"
        Me.cboCompressorCondReasonDowntimeCode.Properties.NullText = ""
        Me.cboCompressorCondReasonDowntimeCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.cboCompressorCondReasonDowntimeCode.Properties.ShowHeader = False
        Me.cboCompressorCondReasonDowntimeCode.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "CondDowntimeReason", True))
        '
        'txtBetaRatio
        '
        Me.txtBetaRatio.Location = New System.Drawing.Point(452, 46)
        Me.txtBetaRatio.Size = New System.Drawing.Size(100, 20)
        Me.txtBetaRatio.Name = "txtBetaRatio"
        Me.txtBetaRatio.TabIndex = 1
        '
        'txtEquipGasMeterCalcRateMcfd
        '
        Me.txtEquipGasMeterCalcRateMcfd.Location = New System.Drawing.Point(120, 76)
        Me.txtEquipGasMeterCalcRateMcfd.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterCalcRateMcfd.Name = "txtEquipGasMeterCalcRateMcfd"
        Me.txtEquipGasMeterCalcRateMcfd.TabIndex = 2
        '
        'rtfEquipGasMeterHelp
        '
        Me.rtfEquipGasMeterHelp.Location = New System.Drawing.Point(636, 278)
        Me.rtfEquipGasMeterHelp.Size = New System.Drawing.Size(400, 110)
        Me.rtfEquipGasMeterHelp.Name = "rtfEquipGasMeterHelp"
        Me.rtfEquipGasMeterHelp.TabIndex = 3
        '
        'rtfDailyGasMeterHelp
        '
        Me.rtfDailyGasMeterHelp.Location = New System.Drawing.Point(118, 315)
        Me.rtfDailyGasMeterHelp.Size = New System.Drawing.Size(400, 110)
        Me.rtfDailyGasMeterHelp.Name = "rtfDailyGasMeterHelp"
        Me.rtfDailyGasMeterHelp.TabIndex = 0
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(6, 318)
        Me.lblHelp.Size = New System.Drawing.Size(108, 17)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.TabIndex = 1
        Me.lblHelp.Text = "Help :"
        '
        'pnlDailyGasMeterDisplacement
        '
        Me.pnlDailyGasMeterDisplacement.Controls.Add(Me.m_lblDailyGasMeterCumCaption)
        Me.pnlDailyGasMeterDisplacement.Controls.Add(Me.m_txtDailyGasMeterCum)
        Me.pnlDailyGasMeterDisplacement.Controls.Add(Me.m_lblDailyGasMeterPriorCumCaption)
        Me.pnlDailyGasMeterDisplacement.Controls.Add(Me.m_txtDailyGasMeterPriorCum)
        Me.pnlDailyGasMeterDisplacement.Location = New System.Drawing.Point(9, 50)
        Me.pnlDailyGasMeterDisplacement.Size = New System.Drawing.Size(240, 45)
        Me.pnlDailyGasMeterDisplacement.Name = "pnlDailyGasMeterDisplacement"
        Me.pnlDailyGasMeterDisplacement.TabIndex = 0
        Me.pnlDailyGasMeterDisplacement.Visible = False
        '
        'pnlDailyGasMeter
        '
        Me.pnlDailyGasMeter.Controls.Add(Me.m_txtDailyGasMeterLinePressure)
        Me.pnlDailyGasMeter.Controls.Add(Me.m_txtDailyGasMeterDifferential)
        Me.pnlDailyGasMeter.Controls.Add(Me.m_txtDailyGasMeterTemperature)
        Me.pnlDailyGasMeter.Controls.Add(Me.lblInH2O)
        Me.pnlDailyGasMeter.Controls.Add(Me.lblDegF)
        Me.pnlDailyGasMeter.Location = New System.Drawing.Point(107, 20)
        Me.pnlDailyGasMeter.Size = New System.Drawing.Size(133, 62)
        Me.pnlDailyGasMeter.Name = "pnlDailyGasMeter"
        Me.pnlDailyGasMeter.TabIndex = 1
        '
        'pnlDailyGasMeterRoots
        '
        Me.pnlDailyGasMeterRoots.Controls.Add(Me.txtDailyGasMeterStaticRoots)
        Me.pnlDailyGasMeterRoots.Controls.Add(Me.txtDailyGasMeterDifferentialRoots)
        Me.pnlDailyGasMeterRoots.Location = New System.Drawing.Point(108, 20)
        Me.pnlDailyGasMeterRoots.Size = New System.Drawing.Size(95, 44)
        Me.pnlDailyGasMeterRoots.Name = "pnlDailyGasMeterRoots"
        Me.pnlDailyGasMeterRoots.TabIndex = 2
        Me.pnlDailyGasMeterRoots.Visible = False
        '
        'txtDailyGasMeterDifferentialRoots
        '
        Me.txtDailyGasMeterDifferentialRoots.Location = New System.Drawing.Point(0, 21)
        Me.txtDailyGasMeterDifferentialRoots.Size = New System.Drawing.Size(80, 20)
        Me.txtDailyGasMeterDifferentialRoots.Name = "txtDailyGasMeterDifferentialRoots"
        Me.txtDailyGasMeterDifferentialRoots.TabIndex = 0
        Me.txtDailyGasMeterDifferentialRoots.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasDifferentialRoots", True))
        '
        'txtDailyGasMeterStaticRoots
        '
        Me.txtDailyGasMeterStaticRoots.Location = New System.Drawing.Point(0, 0)
        Me.txtDailyGasMeterStaticRoots.Size = New System.Drawing.Size(80, 20)
        Me.txtDailyGasMeterStaticRoots.Name = "txtDailyGasMeterStaticRoots"
        Me.txtDailyGasMeterStaticRoots.TabIndex = 1
        Me.txtDailyGasMeterStaticRoots.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasStaticRoots", True))
        '
        'lblDailyGasMeterSalesTime
        '
        Me.lblDailyGasMeterSalesTime.Location = New System.Drawing.Point(107, 151)
        Me.lblDailyGasMeterSalesTime.Size = New System.Drawing.Size(60, 17)
        Me.lblDailyGasMeterSalesTime.Name = "lblDailyGasMeterSalesTime"
        Me.lblDailyGasMeterSalesTime.TabIndex = 3
        Me.lblDailyGasMeterSalesTime.Text = ""
        Me.lblDailyGasMeterSalesTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        '
        'lblDailyGasMeterSalesTime2
        '
        Me.lblDailyGasMeterSalesTime2.Location = New System.Drawing.Point(9, 151)
        Me.lblDailyGasMeterSalesTime2.Size = New System.Drawing.Size(95, 17)
        Me.lblDailyGasMeterSalesTime2.Name = "lblDailyGasMeterSalesTime2"
        Me.lblDailyGasMeterSalesTime2.TabIndex = 4
        Me.lblDailyGasMeterSalesTime2.Text = "Sales Time :"
        '
        'lblDailyGasMeterDowntime
        '
        Me.lblDailyGasMeterDowntime.Location = New System.Drawing.Point(283, 151)
        Me.lblDailyGasMeterDowntime.Size = New System.Drawing.Size(60, 17)
        Me.lblDailyGasMeterDowntime.Name = "lblDailyGasMeterDowntime"
        Me.lblDailyGasMeterDowntime.TabIndex = 5
        Me.lblDailyGasMeterDowntime.Text = ""
        Me.lblDailyGasMeterDowntime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        '
        'lblDailyGasMeterDowntime2
        '
        Me.lblDailyGasMeterDowntime2.Location = New System.Drawing.Point(200, 151)
        Me.lblDailyGasMeterDowntime2.Size = New System.Drawing.Size(80, 17)
        Me.lblDailyGasMeterDowntime2.Name = "lblDailyGasMeterDowntime2"
        Me.lblDailyGasMeterDowntime2.TabIndex = 6
        Me.lblDailyGasMeterDowntime2.Text = "Downtime :"
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(9, 65)
        Me.Label93.Size = New System.Drawing.Size(95, 17)
        Me.Label93.Name = "Label93"
        Me.Label93.TabIndex = 7
        Me.Label93.Text = "Temperature :"
        '
        'lblInH2O
        '
        Me.lblInH2O.Location = New System.Drawing.Point(83, 24)
        Me.lblInH2O.Size = New System.Drawing.Size(48, 17)
        Me.lblInH2O.Name = "lblInH2O"
        Me.lblInH2O.TabIndex = 0
        Me.lblInH2O.Text = "in H2O"
        '
        'Label277
        '
        Me.Label277.Location = New System.Drawing.Point(260, 23)
        Me.Label277.Size = New System.Drawing.Size(95, 17)
        Me.Label277.Name = "Label277"
        Me.Label277.TabIndex = 8
        Me.Label277.Text = "Chart Type :"
        '
        'lblDegF
        '
        Me.lblDegF.Location = New System.Drawing.Point(83, 45)
        Me.lblDegF.Size = New System.Drawing.Size(48, 17)
        Me.lblDegF.Name = "lblDegF"
        Me.lblDegF.TabIndex = 1
        Me.lblDegF.Text = "Deg F"
        '
        'grpDailyPumpingUnitDriver
        '
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.Label288)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.lblPumpingUnitDriverType)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.Label292)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.lblPumpingUnitDriverMake)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.Label282)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.lblPumpingUnitDriverModel)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.Label285)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.lblPumpingUnitDriverHp)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.Label297)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.lblPumpingUnitDriverLastEngineOilChange)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.Label269)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.txtPumpingUnitDriverFuel)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.btnPumpingUnitDriverEngineOilChange)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.Label94)
        Me.grpDailyPumpingUnitDriver.Controls.Add(Me.TextEdit1)
        Me.grpDailyPumpingUnitDriver.Location = New System.Drawing.Point(6, 261)
        Me.grpDailyPumpingUnitDriver.Size = New System.Drawing.Size(408, 195)
        Me.grpDailyPumpingUnitDriver.Name = "grpDailyPumpingUnitDriver"
        Me.grpDailyPumpingUnitDriver.TabIndex = 0
        Me.grpDailyPumpingUnitDriver.Text = "Pumping Unit Driver"
        '
        'lblPumpingUnitDriverModel
        '
        Me.lblPumpingUnitDriverModel.Location = New System.Drawing.Point(120, 66)
        Me.lblPumpingUnitDriverModel.Size = New System.Drawing.Size(100, 17)
        Me.lblPumpingUnitDriverModel.Name = "lblPumpingUnitDriverModel"
        Me.lblPumpingUnitDriverModel.TabIndex = 0
        Me.lblPumpingUnitDriverModel.Text = ""
        Me.lblPumpingUnitDriverModel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPumpingUnitDriverModel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverModel", True))
        '
        'Label282
        '
        Me.Label282.Location = New System.Drawing.Point(8, 69)
        Me.Label282.Size = New System.Drawing.Size(108, 17)
        Me.Label282.Name = "Label282"
        Me.Label282.TabIndex = 1
        Me.Label282.Text = "Model :"
        '
        'lblPumpingUnitDriverHp
        '
        Me.lblPumpingUnitDriverHp.Location = New System.Drawing.Point(120, 89)
        Me.lblPumpingUnitDriverHp.Size = New System.Drawing.Size(100, 17)
        Me.lblPumpingUnitDriverHp.Name = "lblPumpingUnitDriverHp"
        Me.lblPumpingUnitDriverHp.TabIndex = 2
        Me.lblPumpingUnitDriverHp.Text = ""
        Me.lblPumpingUnitDriverHp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPumpingUnitDriverHp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverHP", True))
        '
        'Label285
        '
        Me.Label285.Location = New System.Drawing.Point(8, 92)
        Me.Label285.Size = New System.Drawing.Size(108, 17)
        Me.Label285.Name = "Label285"
        Me.Label285.TabIndex = 3
        Me.Label285.Text = "Hp :"
        '
        'lblPumpingUnitDriverType
        '
        Me.lblPumpingUnitDriverType.Location = New System.Drawing.Point(120, 20)
        Me.lblPumpingUnitDriverType.Size = New System.Drawing.Size(100, 17)
        Me.lblPumpingUnitDriverType.Name = "lblPumpingUnitDriverType"
        Me.lblPumpingUnitDriverType.TabIndex = 4
        Me.lblPumpingUnitDriverType.Text = ""
        Me.lblPumpingUnitDriverType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPumpingUnitDriverType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverType", True))
        '
        'Label288
        '
        Me.Label288.Location = New System.Drawing.Point(8, 23)
        Me.Label288.Size = New System.Drawing.Size(108, 17)
        Me.Label288.Name = "Label288"
        Me.Label288.TabIndex = 5
        Me.Label288.Text = "Driver Type :"
        '
        'lblPumpingUnitDriverLastEngineOilChange
        '
        Me.lblPumpingUnitDriverLastEngineOilChange.Location = New System.Drawing.Point(120, 112)
        Me.lblPumpingUnitDriverLastEngineOilChange.Size = New System.Drawing.Size(100, 17)
        Me.lblPumpingUnitDriverLastEngineOilChange.Name = "lblPumpingUnitDriverLastEngineOilChange"
        Me.lblPumpingUnitDriverLastEngineOilChange.TabIndex = 6
        Me.lblPumpingUnitDriverLastEngineOilChange.Text = ""
        Me.lblPumpingUnitDriverLastEngineOilChange.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPumpingUnitDriverLastEngineOilChange.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverLastOilChange", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        '
        'lblPumpingUnitDriverMake
        '
        Me.lblPumpingUnitDriverMake.Location = New System.Drawing.Point(120, 43)
        Me.lblPumpingUnitDriverMake.Size = New System.Drawing.Size(100, 17)
        Me.lblPumpingUnitDriverMake.Name = "lblPumpingUnitDriverMake"
        Me.lblPumpingUnitDriverMake.TabIndex = 7
        Me.lblPumpingUnitDriverMake.Text = ""
        Me.lblPumpingUnitDriverMake.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPumpingUnitDriverMake.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverMake", True))
        '
        'Label292
        '
        Me.Label292.Location = New System.Drawing.Point(8, 46)
        Me.Label292.Size = New System.Drawing.Size(108, 17)
        Me.Label292.Name = "Label292"
        Me.Label292.TabIndex = 8
        Me.Label292.Text = "Make :"
        '
        'Label297
        '
        Me.Label297.Location = New System.Drawing.Point(8, 115)
        Me.Label297.Size = New System.Drawing.Size(108, 17)
        Me.Label297.Name = "Label297"
        Me.Label297.TabIndex = 9
        Me.Label297.Text = "Last Oil Change :"
        '
        'btnPumpingUnitDriverEngineOilChange
        '
        Me.btnPumpingUnitDriverEngineOilChange.Location = New System.Drawing.Point(8, 161)
        Me.btnPumpingUnitDriverEngineOilChange.Size = New System.Drawing.Size(156, 24)
        Me.btnPumpingUnitDriverEngineOilChange.Name = "btnPumpingUnitDriverEngineOilChange"
        Me.btnPumpingUnitDriverEngineOilChange.TabIndex = 10
        Me.btnPumpingUnitDriverEngineOilChange.Text = "Engine Oil Change"
        Me.btnPumpingUnitDriverEngineOilChange.UseVisualStyleBackColor = True
        '
        'Label269
        '
        Me.Label269.Location = New System.Drawing.Point(8, 138)
        Me.Label269.Size = New System.Drawing.Size(108, 17)
        Me.Label269.Name = "Label269"
        Me.Label269.TabIndex = 11
        Me.Label269.Text = "Fuel Mcfd :"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(178, 164)
        Me.Label94.Size = New System.Drawing.Size(108, 17)
        Me.Label94.Name = "Label94"
        Me.Label94.TabIndex = 12
        Me.Label94.Text = "Text Edit1 :"
        Me.Label94.Visible = False
        '
        'lblDailyGasMeterDowntimeNote
        '
        Me.lblDailyGasMeterDowntimeNote.Location = New System.Drawing.Point(9, 174)
        Me.lblDailyGasMeterDowntimeNote.Size = New System.Drawing.Size(520, 17)
        Me.lblDailyGasMeterDowntimeNote.Name = "lblDailyGasMeterDowntimeNote"
        Me.lblDailyGasMeterDowntimeNote.TabIndex = 9
        Me.lblDailyGasMeterDowntimeNote.Text = ""
        Me.lblDailyGasMeterDowntimeNote.ForeColor = System.Drawing.Color.Blue
        '
        'cboDailyPumpingUnitReason
        '
        Me.cboDailyPumpingUnitReason.Location = New System.Drawing.Point(120, 158)
        Me.cboDailyPumpingUnitReason.Size = New System.Drawing.Size(160, 20)
        Me.cboDailyPumpingUnitReason.Name = "cboDailyPumpingUnitReason"
        Me.cboDailyPumpingUnitReason.TabIndex = 0
        Me.cboDailyPumpingUnitReason.Properties.DataSource = Me.m_bsWellheadPumpingUnitReason
        Me.cboDailyPumpingUnitReason.Properties.DisplayMember = "DisplayMember"
        Me.cboDailyPumpingUnitReason.Properties.ValueMember = "LookupCode"
        Me.cboDailyPumpingUnitReason.Properties.NullText = ""
        Me.cboDailyPumpingUnitReason.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.cboDailyPumpingUnitReason.Properties.ShowHeader = False
        Me.cboDailyPumpingUnitReason.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "PumpingUnitReason", True))
        '
        'Label283
        '
        Me.Label283.Location = New System.Drawing.Point(8, 161)
        Me.Label283.Size = New System.Drawing.Size(108, 17)
        Me.Label283.Name = "Label283"
        Me.Label283.TabIndex = 1
        Me.Label283.Text = "PU Reason :"
        '
        'txtDailyPumpingUnitDowntime
        '
        Me.txtDailyPumpingUnitDowntime.Location = New System.Drawing.Point(120, 184)
        Me.txtDailyPumpingUnitDowntime.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyPumpingUnitDowntime.Name = "txtDailyPumpingUnitDowntime"
        Me.txtDailyPumpingUnitDowntime.TabIndex = 2
        Me.txtDailyPumpingUnitDowntime.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "PumpingUnitDowntime", True))
        '
        'Label280
        '
        Me.Label280.Location = New System.Drawing.Point(8, 187)
        Me.Label280.Size = New System.Drawing.Size(108, 17)
        Me.Label280.Name = "Label280"
        Me.Label280.TabIndex = 3
        Me.Label280.Text = "PU Downtime :"
        '
        'grpDailyPumpingUnit
        '
        Me.grpDailyPumpingUnit.Controls.Add(Me.Label286)
        Me.grpDailyPumpingUnit.Controls.Add(Me.lblDailyPumpingUnitMake)
        Me.grpDailyPumpingUnit.Controls.Add(Me.Label289)
        Me.grpDailyPumpingUnit.Controls.Add(Me.lblDailyPumpingUnitDesignation)
        Me.grpDailyPumpingUnit.Controls.Add(Me.Label291)
        Me.grpDailyPumpingUnit.Controls.Add(Me.lblDailyPumpingUnitSPM)
        Me.grpDailyPumpingUnit.Controls.Add(Me.Label300)
        Me.grpDailyPumpingUnit.Controls.Add(Me.lblDailyPumpingUnitSL)
        Me.grpDailyPumpingUnit.Controls.Add(Me.Label306)
        Me.grpDailyPumpingUnit.Controls.Add(Me.lblDailyPumpingUnitPumpDia)
        Me.grpDailyPumpingUnit.Controls.Add(Me.Label307)
        Me.grpDailyPumpingUnit.Controls.Add(Me.lblDailyPumpingUnitPumpDepth)
        Me.grpDailyPumpingUnit.Controls.Add(Me.Label283)
        Me.grpDailyPumpingUnit.Controls.Add(Me.cboDailyPumpingUnitReason)
        Me.grpDailyPumpingUnit.Controls.Add(Me.Label280)
        Me.grpDailyPumpingUnit.Controls.Add(Me.txtDailyPumpingUnitDowntime)
        Me.grpDailyPumpingUnit.Location = New System.Drawing.Point(668, 6)
        Me.grpDailyPumpingUnit.Size = New System.Drawing.Size(298, 214)
        Me.grpDailyPumpingUnit.Name = "grpDailyPumpingUnit"
        Me.grpDailyPumpingUnit.TabIndex = 1
        Me.grpDailyPumpingUnit.Text = "Pumping Unit"
        '
        'Label286
        '
        Me.Label286.Location = New System.Drawing.Point(8, 23)
        Me.Label286.Size = New System.Drawing.Size(108, 17)
        Me.Label286.Name = "Label286"
        Me.Label286.TabIndex = 4
        Me.Label286.Text = "Make :"
        '
        'Label289
        '
        Me.Label289.Location = New System.Drawing.Point(8, 46)
        Me.Label289.Size = New System.Drawing.Size(108, 17)
        Me.Label289.Name = "Label289"
        Me.Label289.TabIndex = 5
        Me.Label289.Text = "Designation :"
        '
        'lblDailyPumpingUnitMake
        '
        Me.lblDailyPumpingUnitMake.Location = New System.Drawing.Point(120, 20)
        Me.lblDailyPumpingUnitMake.Size = New System.Drawing.Size(100, 17)
        Me.lblDailyPumpingUnitMake.Name = "lblDailyPumpingUnitMake"
        Me.lblDailyPumpingUnitMake.TabIndex = 6
        Me.lblDailyPumpingUnitMake.Text = ""
        Me.lblDailyPumpingUnitMake.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDailyPumpingUnitMake.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentPumpingUnit, "PumpingUnitMake", True))
        '
        'Label291
        '
        Me.Label291.Location = New System.Drawing.Point(8, 69)
        Me.Label291.Size = New System.Drawing.Size(108, 17)
        Me.Label291.Name = "Label291"
        Me.Label291.TabIndex = 7
        Me.Label291.Text = "SPM :"
        '
        'Label300
        '
        Me.Label300.Location = New System.Drawing.Point(8, 92)
        Me.Label300.Size = New System.Drawing.Size(108, 17)
        Me.Label300.Name = "Label300"
        Me.Label300.TabIndex = 8
        Me.Label300.Text = "Stroke Length :"
        '
        'Label306
        '
        Me.Label306.Location = New System.Drawing.Point(8, 115)
        Me.Label306.Size = New System.Drawing.Size(108, 17)
        Me.Label306.Name = "Label306"
        Me.Label306.TabIndex = 9
        Me.Label306.Text = "Pump Dia :"
        '
        'Label307
        '
        Me.Label307.Location = New System.Drawing.Point(8, 138)
        Me.Label307.Size = New System.Drawing.Size(108, 17)
        Me.Label307.Name = "Label307"
        Me.Label307.TabIndex = 10
        Me.Label307.Text = "Pump Depth :"
        '
        'lblDailyPumpingUnitDesignation
        '
        Me.lblDailyPumpingUnitDesignation.Location = New System.Drawing.Point(120, 43)
        Me.lblDailyPumpingUnitDesignation.Size = New System.Drawing.Size(100, 17)
        Me.lblDailyPumpingUnitDesignation.Name = "lblDailyPumpingUnitDesignation"
        Me.lblDailyPumpingUnitDesignation.TabIndex = 11
        Me.lblDailyPumpingUnitDesignation.Text = ""
        Me.lblDailyPumpingUnitDesignation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDailyPumpingUnitDesignation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDesignation", True))
        '
        'lblDailyPumpingUnitSPM
        '
        Me.lblDailyPumpingUnitSPM.Location = New System.Drawing.Point(120, 66)
        Me.lblDailyPumpingUnitSPM.Size = New System.Drawing.Size(100, 17)
        Me.lblDailyPumpingUnitSPM.Name = "lblDailyPumpingUnitSPM"
        Me.lblDailyPumpingUnitSPM.TabIndex = 12
        Me.lblDailyPumpingUnitSPM.Text = ""
        Me.lblDailyPumpingUnitSPM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDailyPumpingUnitSPM.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentPumpingUnit, "PumpingUnitStrokePerMin", True))
        '
        'm_bsDailyRunTicket
        '
        Me.m_bsDailyRunTicket.DataMember = "DailyRunTicket"
        Me.m_bsDailyRunTicket.DataSource = Me.m_dsWinPumperPal
        '
        'lblDailyPumpingUnitSL
        '
        Me.lblDailyPumpingUnitSL.Location = New System.Drawing.Point(120, 89)
        Me.lblDailyPumpingUnitSL.Size = New System.Drawing.Size(100, 17)
        Me.lblDailyPumpingUnitSL.Name = "lblDailyPumpingUnitSL"
        Me.lblDailyPumpingUnitSL.TabIndex = 13
        Me.lblDailyPumpingUnitSL.Text = ""
        Me.lblDailyPumpingUnitSL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDailyPumpingUnitSL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentPumpingUnit, "PumpingUnitStrokeLength", True))
        '
        'lblDailyPumpingUnitPumpDia
        '
        Me.lblDailyPumpingUnitPumpDia.Location = New System.Drawing.Point(120, 112)
        Me.lblDailyPumpingUnitPumpDia.Size = New System.Drawing.Size(100, 17)
        Me.lblDailyPumpingUnitPumpDia.Name = "lblDailyPumpingUnitPumpDia"
        Me.lblDailyPumpingUnitPumpDia.TabIndex = 14
        Me.lblDailyPumpingUnitPumpDia.Text = ""
        Me.lblDailyPumpingUnitPumpDia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDailyPumpingUnitPumpDia.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentPumpingUnit, "PumpingUnitPumpDiameter", True))
        '
        'lblDailyPumpingUnitPumpDepth
        '
        Me.lblDailyPumpingUnitPumpDepth.Location = New System.Drawing.Point(120, 135)
        Me.lblDailyPumpingUnitPumpDepth.Size = New System.Drawing.Size(100, 17)
        Me.lblDailyPumpingUnitPumpDepth.Name = "lblDailyPumpingUnitPumpDepth"
        Me.lblDailyPumpingUnitPumpDepth.TabIndex = 15
        Me.lblDailyPumpingUnitPumpDepth.Text = ""
        Me.lblDailyPumpingUnitPumpDepth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDailyPumpingUnitPumpDepth.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentPumpingUnit, "PumpingUnitPumpDepth", True))
        '
        'm_bsWellheadPumpingUnitReason
        '
        Me.m_bsWellheadPumpingUnitReason.DataMember = "PumpingUnitReasonLookup"
        Me.m_bsWellheadPumpingUnitReason.DataSource = Me.m_dsWinPumperPal
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(290, 161)
        Me.TextEdit1.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.TabIndex = 13
        Me.TextEdit1.Visible = False
        '
        'txtPumpingUnitDriverFuel
        '
        Me.txtPumpingUnitDriverFuel.Location = New System.Drawing.Point(120, 135)
        Me.txtPumpingUnitDriverFuel.Size = New System.Drawing.Size(100, 20)
        Me.txtPumpingUnitDriverFuel.Name = "txtPumpingUnitDriverFuel"
        Me.txtPumpingUnitDriverFuel.TabIndex = 14
        Me.txtPumpingUnitDriverFuel.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "FuelGas", True))
        '
        'cboStatusStatus
        '
        Me.cboStatusStatus.Location = New System.Drawing.Point(118, 202)
        Me.cboStatusStatus.Size = New System.Drawing.Size(120, 20)
        Me.cboStatusStatus.Name = "cboStatusStatus"
        Me.cboStatusStatus.TabIndex = 0
        Me.cboStatusStatus.Properties.Items.AddRange(New Object() {"PR", "SI"})
        Me.cboStatusStatus.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyStatus, "Status", True))
        '
        'cboStatusProdMethod
        '
        Me.cboStatusProdMethod.Location = New System.Drawing.Point(364, 202)
        Me.cboStatusProdMethod.Size = New System.Drawing.Size(160, 20)
        Me.cboStatusProdMethod.Name = "cboStatusProdMethod"
        Me.cboStatusProdMethod.TabIndex = 1
        Me.cboStatusProdMethod.Properties.DataSource = Me.m_bsDailyStatusProducingMethod
        Me.cboStatusProdMethod.Properties.DisplayMember = "DisplayMember"
        Me.cboStatusProdMethod.Properties.ValueMember = "LookupCode"
        Me.cboStatusProdMethod.Properties.NullText = ""
        Me.cboStatusProdMethod.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.cboStatusProdMethod.Properties.ShowHeader = False
        Me.cboStatusProdMethod.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyStatus, "ProducingMethod", True))
        '
        'cboStatusReason2
        '
        Me.cboStatusReason2.Location = New System.Drawing.Point(404, 306)
        Me.cboStatusReason2.Size = New System.Drawing.Size(160, 20)
        Me.cboStatusReason2.Name = "cboStatusReason2"
        Me.cboStatusReason2.TabIndex = 2
        Me.cboStatusReason2.Properties.DataSource = Me.m_bsDailyStatusReason2
        Me.cboStatusReason2.Properties.DisplayMember = "DisplayMember"
        Me.cboStatusReason2.Properties.ValueMember = "LookupCode"
        Me.cboStatusReason2.Properties.NullText = ""
        Me.cboStatusReason2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.cboStatusReason2.Properties.ShowHeader = False
        Me.cboStatusReason2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyStatus, "Reason2", True))
        '
        'cboStatusReason1
        '
        Me.cboStatusReason1.Location = New System.Drawing.Point(118, 306)
        Me.cboStatusReason1.Size = New System.Drawing.Size(160, 20)
        Me.cboStatusReason1.Name = "cboStatusReason1"
        Me.cboStatusReason1.TabIndex = 3
        Me.cboStatusReason1.Properties.DataSource = Me.m_bsDailyStatusReason1
        Me.cboStatusReason1.Properties.DisplayMember = "DisplayMember"
        Me.cboStatusReason1.Properties.ValueMember = "LookupCode"
        Me.cboStatusReason1.Properties.NullText = ""
        Me.cboStatusReason1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.cboStatusReason1.Properties.ShowHeader = False
        Me.cboStatusReason1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyStatus, "Reason1", True))
        '
        'txtCompressorComments
        '
        Me.txtCompressorComments.Location = New System.Drawing.Point(118, 214)
        Me.txtCompressorComments.Size = New System.Drawing.Size(300, 40)
        Me.txtCompressorComments.Name = "txtCompressorComments"
        Me.txtCompressorComments.TabIndex = 5
        Me.txtCompressorComments.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "Comments", True))
        '
        'txtWelltestComments
        '
        Me.txtWelltestComments.Location = New System.Drawing.Point(498, 384)
        Me.txtWelltestComments.Size = New System.Drawing.Size(300, 40)
        Me.txtWelltestComments.Name = "txtWelltestComments"
        Me.txtWelltestComments.TabIndex = 7
        Me.txtWelltestComments.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "Comment", True))
        '
        'btnLeasesOrWells
        '
        Me.btnLeasesOrWells.Location = New System.Drawing.Point(290, 4)
        Me.btnLeasesOrWells.Size = New System.Drawing.Size(60, 24)
        Me.btnLeasesOrWells.Name = "btnLeasesOrWells"
        Me.btnLeasesOrWells.TabIndex = 0
        Me.btnLeasesOrWells.Text = "Wells"
        Me.btnLeasesOrWells.UseVisualStyleBackColor = True
        '
        'txtTicketComments
        '
        Me.txtTicketComments.Location = New System.Drawing.Point(120, 150)
        Me.txtTicketComments.Size = New System.Drawing.Size(100, 20)
        Me.txtTicketComments.Name = "txtTicketComments"
        Me.txtTicketComments.TabIndex = 1
        Me.txtTicketComments.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "TicketComments", True))
        '
        'cboTicketType
        '
        Me.cboTicketType.Location = New System.Drawing.Point(85, 20)
        Me.cboTicketType.Size = New System.Drawing.Size(160, 20)
        Me.cboTicketType.Name = "cboTicketType"
        Me.cboTicketType.TabIndex = 1
        Me.cboTicketType.Properties.DataSource = Me.m_bsTicketTypeLookup
        Me.cboTicketType.Properties.DisplayMember = "DisplayMember"
        Me.cboTicketType.Properties.ValueMember = "LookupCode"
        Me.cboTicketType.Properties.NullText = ""
        Me.cboTicketType.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.cboTicketType.Properties.ShowHeader = False
        Me.cboTicketType.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "TicketType", True))
        '
        'tsShowGridTotal
        '
        Me.tsShowGridTotal.Name = "tsShowGridTotal"
        Me.tsShowGridTotal.Text = "Show Grid Total"
        Me.tsShowGridTotal.Size = New System.Drawing.Size(229, 22)
        '
        'grdRunTickets
        '
        Me.grdRunTickets.Location = New System.Drawing.Point(275, 20)
        Me.grdRunTickets.Size = New System.Drawing.Size(560, 160)
        Me.grdRunTickets.Name = "grdRunTickets"
        Me.grdRunTickets.TabIndex = 0
        Me.grdRunTickets.DataSource = Me.m_bsDailyRunTicket
        Me.grdRunTickets.MainView = Me.gvRunTicket
        Me.grdRunTickets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvRunTicket, Me.GridView4})
        '
        'gvRunTicket
        '
        Me.gvRunTicket.Name = "gvRunTicket"
        Me.gvRunTicket.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTankNumber, Me.colTicketType, Me.colTicketNumber, Me.colOpenGauge, Me.colCloseGauge, Me.colBbls, Me.colTicketDate})
        Me.gvRunTicket.GridControl = Me.grdRunTickets
        Me.gvRunTicket.OptionsBehavior.Editable = False
        Me.gvRunTicket.OptionsView.ShowGroupPanel = False
        '
        'colTankNumber
        '
        Me.colTankNumber.Name = "colTankNumber"
        Me.colTankNumber.Caption = "Tank"
        Me.colTankNumber.FieldName = "TankNumber"
        Me.colTankNumber.Visible = True
        Me.colTankNumber.VisibleIndex = 0
        '
        'colTicketType
        '
        Me.colTicketType.Name = "colTicketType"
        Me.colTicketType.Caption = "Type"
        Me.colTicketType.FieldName = "TicketType"
        Me.colTicketType.Visible = True
        Me.colTicketType.VisibleIndex = 1
        '
        'colTicketNumber
        '
        Me.colTicketNumber.Name = "colTicketNumber"
        Me.colTicketNumber.Caption = "Ticket #"
        Me.colTicketNumber.FieldName = "TicketNumber"
        Me.colTicketNumber.Visible = True
        Me.colTicketNumber.VisibleIndex = 2
        '
        'colOpenGauge
        '
        Me.colOpenGauge.Name = "colOpenGauge"
        Me.colOpenGauge.Caption = "Open"
        Me.colOpenGauge.FieldName = "OpenGauge"
        Me.colOpenGauge.Visible = True
        Me.colOpenGauge.VisibleIndex = 3
        '
        'colCloseGauge
        '
        Me.colCloseGauge.Name = "colCloseGauge"
        Me.colCloseGauge.Caption = "Close"
        Me.colCloseGauge.FieldName = "CloseGauge"
        Me.colCloseGauge.Visible = True
        Me.colCloseGauge.VisibleIndex = 4
        '
        'colBbls
        '
        Me.colBbls.Name = "colBbls"
        Me.colBbls.Caption = "Bbls"
        Me.colBbls.FieldName = "Bbls"
        Me.colBbls.Visible = True
        Me.colBbls.VisibleIndex = 5
        '
        'colTicketDate
        '
        Me.colTicketDate.Name = "colTicketDate"
        Me.colTicketDate.Caption = "Ticket Date"
        Me.colTicketDate.FieldName = "TicketDate"
        Me.colTicketDate.Visible = True
        Me.colTicketDate.VisibleIndex = 6
        '
        'GridView4
        '
        Me.GridView4.Name = "GridView4"
        Me.GridView4.GridControl = Me.grdRunTickets
        '
        'btnLeaseAlpha
        '
        Me.btnLeaseAlpha.Location = New System.Drawing.Point(629, 6)
        Me.btnLeaseAlpha.Size = New System.Drawing.Size(116, 24)
        Me.btnLeaseAlpha.Name = "btnLeaseAlpha"
        Me.btnLeaseAlpha.TabIndex = 0
        Me.btnLeaseAlpha.Text = "Sort by Name"
        Me.btnLeaseAlpha.UseVisualStyleBackColor = True
        '
        'tsUnCheckAllLeases
        '
        Me.tsUnCheckAllLeases.Name = "tsUnCheckAllLeases"
        Me.tsUnCheckAllLeases.Text = "Uncheck All Leases"
        Me.tsUnCheckAllLeases.Size = New System.Drawing.Size(229, 22)
        '
        'tsHelpDesk
        '
        Me.tsHelpDesk.Name = "tsHelpDesk"
        Me.tsHelpDesk.Text = "Help Desk"
        Me.tsHelpDesk.Size = New System.Drawing.Size(229, 22)
        '
        'tsEmailSupport
        '
        Me.tsEmailSupport.Name = "tsEmailSupport"
        Me.tsEmailSupport.Text = "Email Support"
        Me.tsEmailSupport.Size = New System.Drawing.Size(229, 22)
        '
        'tsChangeRegistration
        '
        Me.tsChangeRegistration.Name = "tsChangeRegistration"
        Me.tsChangeRegistration.Text = "Change Registration"
        Me.tsChangeRegistration.Size = New System.Drawing.Size(229, 22)
        '
        'btnAllWells
        '
        Me.btnAllWells.Location = New System.Drawing.Point(354, 4)
        Me.btnAllWells.Size = New System.Drawing.Size(70, 24)
        Me.btnAllWells.Name = "btnAllWells"
        Me.btnAllWells.TabIndex = 1
        Me.btnAllWells.Text = "All Wells"
        Me.btnAllWells.UseVisualStyleBackColor = True
        '
        'tsAutomaticAutofill
        '
        Me.tsAutomaticAutofill.Name = "tsAutomaticAutofill"
        Me.tsAutomaticAutofill.Text = "Automatic Autofill"
        Me.tsAutomaticAutofill.Size = New System.Drawing.Size(229, 22)
        '
        'txtSealOff
        '
        Me.txtSealOff.Location = New System.Drawing.Point(120, 124)
        Me.txtSealOff.Size = New System.Drawing.Size(100, 20)
        Me.txtSealOff.Name = "txtSealOff"
        Me.txtSealOff.TabIndex = 2
        Me.txtSealOff.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "SealOff", True))
        '
        'DailyTicketBindingSource
        '
        Me.DailyTicketBindingSource.DataMember = "DailyTicket"
        Me.DailyTicketBindingSource.DataSource = Me.m_dsWinPumperPal
        '
        'txtSealOn
        '
        Me.txtSealOn.Location = New System.Drawing.Point(346, 98)
        Me.txtSealOn.Size = New System.Drawing.Size(100, 20)
        Me.txtSealOn.Name = "txtSealOn"
        Me.txtSealOn.TabIndex = 3
        Me.txtSealOn.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "SealOn", True))
        '
        'lblEquipGasMeterNote
        '
        Me.lblEquipGasMeterNote.Location = New System.Drawing.Point(374, 141)
        Me.lblEquipGasMeterNote.Size = New System.Drawing.Size(100, 17)
        Me.lblEquipGasMeterNote.Name = "lblEquipGasMeterNote"
        Me.lblEquipGasMeterNote.TabIndex = 4
        Me.lblEquipGasMeterNote.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(232, 117)
        Me.Label1.Size = New System.Drawing.Size(108, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "BTU Factor :"
        '
        'txtBHP
        '
        Me.txtBHP.Location = New System.Drawing.Point(120, 173)
        Me.txtBHP.Size = New System.Drawing.Size(100, 20)
        Me.txtBHP.Name = "txtBHP"
        Me.txtBHP.TabIndex = 0
        Me.txtBHP.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "BHP", True))
        '
        'lblBHP
        '
        Me.lblBHP.Location = New System.Drawing.Point(8, 176)
        Me.lblBHP.Size = New System.Drawing.Size(108, 17)
        Me.lblBHP.Name = "lblBHP"
        Me.lblBHP.TabIndex = 1
        Me.lblBHP.Text = "BHP :"
        '
        'Reason2LookupTableAdapter
        '
        Me.Reason2LookupTableAdapter.ClearBeforeFill = True
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(0, 0)
        Me.Label56.Size = New System.Drawing.Size(10, 10)
        Me.Label56.Name = "Label56"
        Me.Label56.TabIndex = 2
        Me.Label56.Text = ""
        Me.Label56.Visible = False
        '
        'Reason2LookupTableAdapter1
        '
        Me.Reason2LookupTableAdapter1.ClearBeforeFill = True
        '
        'rgMeterType
        '
        Me.rgMeterType.Location = New System.Drawing.Point(170, 110)
        Me.rgMeterType.Size = New System.Drawing.Size(200, 30)
        Me.rgMeterType.Name = "rgMeterType"
        Me.rgMeterType.TabIndex = 0
        Me.rgMeterType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("LACT", "LACT"), New DevExpress.XtraEditors.Controls.RadioGroupItem("OILMTR", "Oil Meter")})
        Me.rgMeterType.Properties.Columns = 2
        Me.rgMeterType.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentDataCollected, "OilMeterType", True))
        '
        'm_bsDailyOilMeter
        '
        Me.m_bsDailyOilMeter.DataMember = "DailyOilMeter"
        Me.m_bsDailyOilMeter.DataSource = Me.m_dsWinPumperPal
        '
        'chkDailyOilMeterUseOdometer
        '
        Me.chkDailyOilMeterUseOdometer.Location = New System.Drawing.Point(8, 72)
        Me.chkDailyOilMeterUseOdometer.Size = New System.Drawing.Size(170, 19)
        Me.chkDailyOilMeterUseOdometer.Name = "chkDailyOilMeterUseOdometer"
        Me.chkDailyOilMeterUseOdometer.TabIndex = 0
        Me.chkDailyOilMeterUseOdometer.Properties.Caption = "Use Odometer"
        Me.chkDailyOilMeterUseOdometer.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyOilMeter, "UseOdometer", True))
        '
        'txtStatusBHP
        '
        Me.txtStatusBHP.Location = New System.Drawing.Point(118, 332)
        Me.txtStatusBHP.Size = New System.Drawing.Size(100, 20)
        Me.txtStatusBHP.Name = "txtStatusBHP"
        Me.txtStatusBHP.TabIndex = 4
        Me.txtStatusBHP.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyStatus, "BHP", True))
        '
        'lblStatusBHP
        '
        Me.lblStatusBHP.Location = New System.Drawing.Point(6, 335)
        Me.lblStatusBHP.Size = New System.Drawing.Size(108, 17)
        Me.lblStatusBHP.Name = "lblStatusBHP"
        Me.lblStatusBHP.TabIndex = 5
        Me.lblStatusBHP.Text = "BHP :"
        '
        'colBHP
        '
        Me.colBHP.Name = "colBHP"
        Me.colBHP.Caption = "BHP"
        Me.colBHP.FieldName = "BHP"
        Me.colBHP.Width = 60
        '
        'tsBackupSpecifyLocation
        '
        Me.tsBackupSpecifyLocation.Name = "tsBackupSpecifyLocation"
        Me.tsBackupSpecifyLocation.Text = "Backup to..."
        Me.tsBackupSpecifyLocation.Size = New System.Drawing.Size(229, 22)
        '
        'cboTransporter
        '
        Me.cboTransporter.Location = New System.Drawing.Point(346, 124)
        Me.cboTransporter.Size = New System.Drawing.Size(160, 20)
        Me.cboTransporter.Name = "cboTransporter"
        Me.cboTransporter.TabIndex = 4
        Me.cboTransporter.Properties.DataSource = Me.m_bsTransporterLookup
        Me.cboTransporter.Properties.DisplayMember = "DisplayMember"
        Me.cboTransporter.Properties.ValueMember = "LookupCode"
        Me.cboTransporter.Properties.NullText = ""
        Me.cboTransporter.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.cboTransporter.Properties.ShowHeader = False
        Me.cboTransporter.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "TransporterNumber", True))
        '
        'm_bsTransporterLookup
        '
        Me.m_bsTransporterLookup.DataMember = "TransporterLookup"
        Me.m_bsTransporterLookup.DataSource = Me.m_dsWinPumperPal
        '
        'lblTransporter
        '
        Me.lblTransporter.Location = New System.Drawing.Point(234, 127)
        Me.lblTransporter.Size = New System.Drawing.Size(108, 17)
        Me.lblTransporter.Name = "lblTransporter"
        Me.lblTransporter.TabIndex = 5
        Me.lblTransporter.Text = "Transporter :"
        '
        'grpEquipGasMeter2
        '
        Me.grpEquipGasMeter2.Controls.Add(Me.Label427)
        Me.grpEquipGasMeter2.Controls.Add(Me.cboEquipGasMeter2Type)
        Me.grpEquipGasMeter2.Controls.Add(Me.Label428)
        Me.grpEquipGasMeter2.Controls.Add(Me.cboEquipGasMeter2Use)
        Me.grpEquipGasMeter2.Controls.Add(Me.Label429)
        Me.grpEquipGasMeter2.Controls.Add(Me.cboEquipGasMeter2Calc)
        Me.grpEquipGasMeter2.Controls.Add(Me.Label430)
        Me.grpEquipGasMeter2.Controls.Add(Me.txtEquipGasMeter2Coefficient)
        Me.grpEquipGasMeter2.Location = New System.Drawing.Point(1068, 166)
        Me.grpEquipGasMeter2.Size = New System.Drawing.Size(504, 76)
        Me.grpEquipGasMeter2.Name = "grpEquipGasMeter2"
        Me.grpEquipGasMeter2.TabIndex = 6
        Me.grpEquipGasMeter2.Text = "Gas Meter #2"
        '
        'cboEquipGasMeter2Calc
        '
        Me.cboEquipGasMeter2Calc.Location = New System.Drawing.Point(120, 46)
        Me.cboEquipGasMeter2Calc.Size = New System.Drawing.Size(120, 20)
        Me.cboEquipGasMeter2Calc.Name = "cboEquipGasMeter2Calc"
        Me.cboEquipGasMeter2Calc.TabIndex = 0
        Me.cboEquipGasMeter2Calc.Properties.Items.AddRange(New Object() {"ADD", "SUBTRACT"})
        Me.cboEquipGasMeter2Calc.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "GasMeter2Calc", True))
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(524, 281)
        Me.Label103.Size = New System.Drawing.Size(108, 17)
        Me.Label103.Name = "Label103"
        Me.Label103.TabIndex = 7
        Me.Label103.Text = "Help :"
        '
        'cboEquipGasMeter2Use
        '
        Me.cboEquipGasMeter2Use.Location = New System.Drawing.Point(366, 20)
        Me.cboEquipGasMeter2Use.Size = New System.Drawing.Size(120, 20)
        Me.cboEquipGasMeter2Use.Name = "cboEquipGasMeter2Use"
        Me.cboEquipGasMeter2Use.TabIndex = 1
        Me.cboEquipGasMeter2Use.Properties.Items.AddRange(New Object() {"GASINJ", "BUYBACK", "FUEL", "FLARE", "CHECK"})
        Me.cboEquipGasMeter2Use.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "GasMeter2Use", True))
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(6, 394)
        Me.Label23.Size = New System.Drawing.Size(10, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 8
        Me.Label23.Text = ""
        Me.Label23.Visible = False
        '
        'cboEquipGasMeter2Type
        '
        Me.cboEquipGasMeter2Type.Location = New System.Drawing.Point(120, 20)
        Me.cboEquipGasMeter2Type.Size = New System.Drawing.Size(120, 20)
        Me.cboEquipGasMeter2Type.Name = "cboEquipGasMeter2Type"
        Me.cboEquipGasMeter2Type.TabIndex = 2
        Me.cboEquipGasMeter2Type.Properties.Items.AddRange(New Object() {"<None>", "LINEAR", "ELECT"})
        Me.cboEquipGasMeter2Type.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "GasMeter2Type", True))
        '
        'txtEquipGasMeter2Coefficient
        '
        Me.txtEquipGasMeter2Coefficient.Location = New System.Drawing.Point(366, 46)
        Me.txtEquipGasMeter2Coefficient.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeter2Coefficient.Name = "txtEquipGasMeter2Coefficient"
        Me.txtEquipGasMeter2Coefficient.TabIndex = 3
        Me.txtEquipGasMeter2Coefficient.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "GasMeter2Coefficient", True))
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(6, 394)
        Me.Label108.Size = New System.Drawing.Size(10, 17)
        Me.Label108.Name = "Label108"
        Me.Label108.TabIndex = 9
        Me.Label108.Text = ""
        Me.Label108.Visible = False
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(6, 394)
        Me.Label111.Size = New System.Drawing.Size(10, 17)
        Me.Label111.Name = "Label111"
        Me.Label111.TabIndex = 10
        Me.Label111.Text = ""
        Me.Label111.Visible = False
        '
        'grpGasMeter2
        '
        Me.grpGasMeter2.Controls.Add(Me.lblGasMeter2ChartType2)
        Me.grpGasMeter2.Controls.Add(Me.lblGasMeter2ChartType)
        Me.grpGasMeter2.Controls.Add(Me.lblGasMeter2Coefficient2)
        Me.grpGasMeter2.Controls.Add(Me.lblGasMeter2Coefficient)
        Me.grpGasMeter2.Controls.Add(Me.lblGasMeter2Use2)
        Me.grpGasMeter2.Controls.Add(Me.lblGasMeter2Use)
        Me.grpGasMeter2.Controls.Add(Me.lblGasMeter2LinePres)
        Me.grpGasMeter2.Controls.Add(Me.txtGasMeter2LinePres)
        Me.grpGasMeter2.Controls.Add(Me.lblGasMeter2Differential)
        Me.grpGasMeter2.Controls.Add(Me.txtGasMeter2Differential)
        Me.grpGasMeter2.Controls.Add(Me.lblGasMeter2Rate2)
        Me.grpGasMeter2.Controls.Add(Me.txtGasMeter2Rate)
        Me.grpGasMeter2.Location = New System.Drawing.Point(560, 6)
        Me.grpGasMeter2.Size = New System.Drawing.Size(464, 99)
        Me.grpGasMeter2.Name = "grpGasMeter2"
        Me.grpGasMeter2.TabIndex = 2
        Me.grpGasMeter2.Text = "Gas Meter #2"
        '
        'lblGasMeter2ChartType
        '
        Me.lblGasMeter2ChartType.Location = New System.Drawing.Point(120, 20)
        Me.lblGasMeter2ChartType.Size = New System.Drawing.Size(100, 17)
        Me.lblGasMeter2ChartType.Name = "lblGasMeter2ChartType"
        Me.lblGasMeter2ChartType.TabIndex = 0
        Me.lblGasMeter2ChartType.Text = ""
        Me.lblGasMeter2ChartType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGasMeter2ChartType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentGasMeter, "GasMeter2Type", True))
        '
        'lblGasMeter2Coefficient
        '
        Me.lblGasMeter2Coefficient.Location = New System.Drawing.Point(346, 20)
        Me.lblGasMeter2Coefficient.Size = New System.Drawing.Size(100, 17)
        Me.lblGasMeter2Coefficient.Name = "lblGasMeter2Coefficient"
        Me.lblGasMeter2Coefficient.TabIndex = 1
        Me.lblGasMeter2Coefficient.Text = ""
        Me.lblGasMeter2Coefficient.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGasMeter2Coefficient.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentGasMeter, "GasMeter2Coefficient", True))
        '
        'lblGasMeter2Coefficient2
        '
        Me.lblGasMeter2Coefficient2.Location = New System.Drawing.Point(234, 23)
        Me.lblGasMeter2Coefficient2.Size = New System.Drawing.Size(108, 17)
        Me.lblGasMeter2Coefficient2.Name = "lblGasMeter2Coefficient2"
        Me.lblGasMeter2Coefficient2.TabIndex = 2
        Me.lblGasMeter2Coefficient2.Text = "Coefficient :"
        '
        'lblGasMeter2ChartType2
        '
        Me.lblGasMeter2ChartType2.Location = New System.Drawing.Point(8, 23)
        Me.lblGasMeter2ChartType2.Size = New System.Drawing.Size(108, 17)
        Me.lblGasMeter2ChartType2.Name = "lblGasMeter2ChartType2"
        Me.lblGasMeter2ChartType2.TabIndex = 3
        Me.lblGasMeter2ChartType2.Text = "Chart Type :"
        '
        'lblGasMeter2Differential
        '
        Me.lblGasMeter2Differential.Location = New System.Drawing.Point(8, 72)
        Me.lblGasMeter2Differential.Size = New System.Drawing.Size(108, 17)
        Me.lblGasMeter2Differential.Name = "lblGasMeter2Differential"
        Me.lblGasMeter2Differential.TabIndex = 4
        Me.lblGasMeter2Differential.Text = "Differential :"
        '
        'lblGasMeter2LinePres
        '
        Me.lblGasMeter2LinePres.Location = New System.Drawing.Point(234, 46)
        Me.lblGasMeter2LinePres.Size = New System.Drawing.Size(108, 17)
        Me.lblGasMeter2LinePres.Name = "lblGasMeter2LinePres"
        Me.lblGasMeter2LinePres.TabIndex = 5
        Me.lblGasMeter2LinePres.Text = "Line Pres :"
        '
        'txtGasMeter2Differential
        '
        Me.txtGasMeter2Differential.Location = New System.Drawing.Point(120, 69)
        Me.txtGasMeter2Differential.Size = New System.Drawing.Size(100, 20)
        Me.txtGasMeter2Differential.Name = "txtGasMeter2Differential"
        Me.txtGasMeter2Differential.TabIndex = 6
        Me.txtGasMeter2Differential.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasDifferential2", True))
        '
        'txtGasMeter2LinePres
        '
        Me.txtGasMeter2LinePres.Location = New System.Drawing.Point(346, 43)
        Me.txtGasMeter2LinePres.Size = New System.Drawing.Size(100, 20)
        Me.txtGasMeter2LinePres.Name = "txtGasMeter2LinePres"
        Me.txtGasMeter2LinePres.TabIndex = 7
        Me.txtGasMeter2LinePres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasLinePressure2", True))
        '
        'grpEquipGasMeter3
        '
        Me.grpEquipGasMeter3.Controls.Add(Me.Label431)
        Me.grpEquipGasMeter3.Controls.Add(Me.cboEquipGasMeter3Type)
        Me.grpEquipGasMeter3.Controls.Add(Me.Label432)
        Me.grpEquipGasMeter3.Controls.Add(Me.cboEquipGasMeter3Use)
        Me.grpEquipGasMeter3.Controls.Add(Me.Label433)
        Me.grpEquipGasMeter3.Controls.Add(Me.cboEquipGasMeter3Calc)
        Me.grpEquipGasMeter3.Controls.Add(Me.Label434)
        Me.grpEquipGasMeter3.Controls.Add(Me.txtEquipGasMeter3Coefficient)
        Me.grpEquipGasMeter3.Location = New System.Drawing.Point(6, 278)
        Me.grpEquipGasMeter3.Size = New System.Drawing.Size(504, 76)
        Me.grpEquipGasMeter3.Name = "grpEquipGasMeter3"
        Me.grpEquipGasMeter3.TabIndex = 11
        Me.grpEquipGasMeter3.Text = "Gas Meter #3"
        '
        'cboEquipGasMeter3Calc
        '
        Me.cboEquipGasMeter3Calc.Location = New System.Drawing.Point(120, 46)
        Me.cboEquipGasMeter3Calc.Size = New System.Drawing.Size(120, 20)
        Me.cboEquipGasMeter3Calc.Name = "cboEquipGasMeter3Calc"
        Me.cboEquipGasMeter3Calc.TabIndex = 0
        Me.cboEquipGasMeter3Calc.Properties.Items.AddRange(New Object() {"ADD", "SUBTRACT"})
        Me.cboEquipGasMeter3Calc.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "GasMeter3Calc", True))
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(6, 394)
        Me.Label106.Size = New System.Drawing.Size(10, 17)
        Me.Label106.Name = "Label106"
        Me.Label106.TabIndex = 12
        Me.Label106.Text = ""
        Me.Label106.Visible = False
        '
        'cboEquipGasMeter3Use
        '
        Me.cboEquipGasMeter3Use.Location = New System.Drawing.Point(366, 20)
        Me.cboEquipGasMeter3Use.Size = New System.Drawing.Size(120, 20)
        Me.cboEquipGasMeter3Use.Name = "cboEquipGasMeter3Use"
        Me.cboEquipGasMeter3Use.TabIndex = 1
        Me.cboEquipGasMeter3Use.Properties.Items.AddRange(New Object() {"GASINJ", "BUYBACK", "FUEL", "FLARE", "CHECK"})
        Me.cboEquipGasMeter3Use.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "GasMeter3Use", True))
        '
        'Label204
        '
        Me.Label204.Location = New System.Drawing.Point(6, 394)
        Me.Label204.Size = New System.Drawing.Size(10, 17)
        Me.Label204.Name = "Label204"
        Me.Label204.TabIndex = 13
        Me.Label204.Text = ""
        Me.Label204.Visible = False
        '
        'cboEquipGasMeter3Type
        '
        Me.cboEquipGasMeter3Type.Location = New System.Drawing.Point(120, 20)
        Me.cboEquipGasMeter3Type.Size = New System.Drawing.Size(120, 20)
        Me.cboEquipGasMeter3Type.Name = "cboEquipGasMeter3Type"
        Me.cboEquipGasMeter3Type.TabIndex = 2
        Me.cboEquipGasMeter3Type.Properties.Items.AddRange(New Object() {"<None>", "LINEAR", "ELECT"})
        Me.cboEquipGasMeter3Type.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "GasMeter3Type", True))
        '
        'txtEquipGasMeter3Coefficient
        '
        Me.txtEquipGasMeter3Coefficient.Location = New System.Drawing.Point(366, 46)
        Me.txtEquipGasMeter3Coefficient.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeter3Coefficient.Name = "txtEquipGasMeter3Coefficient"
        Me.txtEquipGasMeter3Coefficient.TabIndex = 3
        Me.txtEquipGasMeter3Coefficient.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "GasMeter3Coefficient", True))
        '
        'Label205
        '
        Me.Label205.Location = New System.Drawing.Point(6, 394)
        Me.Label205.Size = New System.Drawing.Size(10, 17)
        Me.Label205.Name = "Label205"
        Me.Label205.TabIndex = 14
        Me.Label205.Text = ""
        Me.Label205.Visible = False
        '
        'Label211
        '
        Me.Label211.Location = New System.Drawing.Point(6, 394)
        Me.Label211.Size = New System.Drawing.Size(10, 17)
        Me.Label211.Name = "Label211"
        Me.Label211.TabIndex = 15
        Me.Label211.Text = ""
        Me.Label211.Visible = False
        '
        'lblGasMeter2Use
        '
        Me.lblGasMeter2Use.Location = New System.Drawing.Point(120, 43)
        Me.lblGasMeter2Use.Size = New System.Drawing.Size(100, 17)
        Me.lblGasMeter2Use.Name = "lblGasMeter2Use"
        Me.lblGasMeter2Use.TabIndex = 8
        Me.lblGasMeter2Use.Text = ""
        Me.lblGasMeter2Use.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGasMeter2Use.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentGasMeter, "GasMeter2Use", True))
        '
        'lblGasMeter2Use2
        '
        Me.lblGasMeter2Use2.Location = New System.Drawing.Point(8, 46)
        Me.lblGasMeter2Use2.Size = New System.Drawing.Size(108, 17)
        Me.lblGasMeter2Use2.Name = "lblGasMeter2Use2"
        Me.lblGasMeter2Use2.TabIndex = 9
        Me.lblGasMeter2Use2.Text = "Use :"
        '
        'txtGasMeter2Rate
        '
        Me.txtGasMeter2Rate.Location = New System.Drawing.Point(346, 69)
        Me.txtGasMeter2Rate.Size = New System.Drawing.Size(100, 20)
        Me.txtGasMeter2Rate.Name = "txtGasMeter2Rate"
        Me.txtGasMeter2Rate.TabIndex = 10
        Me.txtGasMeter2Rate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasMeter2Rate", True))
        '
        'lblGasMeter2Rate2
        '
        Me.lblGasMeter2Rate2.Location = New System.Drawing.Point(234, 72)
        Me.lblGasMeter2Rate2.Size = New System.Drawing.Size(108, 17)
        Me.lblGasMeter2Rate2.Name = "lblGasMeter2Rate2"
        Me.lblGasMeter2Rate2.TabIndex = 11
        Me.lblGasMeter2Rate2.Text = "Mcfd :"
        '
        'grpGasMeter3
        '
        Me.grpGasMeter3.Controls.Add(Me.lblGasMeter3ChartType2)
        Me.grpGasMeter3.Controls.Add(Me.lblGasMeter3ChartType)
        Me.grpGasMeter3.Controls.Add(Me.lblGasMeter3Coefficient2)
        Me.grpGasMeter3.Controls.Add(Me.lblGasMeter3Coefficient)
        Me.grpGasMeter3.Controls.Add(Me.lblGasMeter3Use2)
        Me.grpGasMeter3.Controls.Add(Me.lblGasMeter3Use)
        Me.grpGasMeter3.Controls.Add(Me.lblGasMeter3LinePres)
        Me.grpGasMeter3.Controls.Add(Me.txtGasMeter3LinePres)
        Me.grpGasMeter3.Controls.Add(Me.lblGasMeter3Differential)
        Me.grpGasMeter3.Controls.Add(Me.txtGasMeter3Differential)
        Me.grpGasMeter3.Controls.Add(Me.lblGasMeter3Rate2)
        Me.grpGasMeter3.Controls.Add(Me.txtGasMeter3Rate)
        Me.grpGasMeter3.Location = New System.Drawing.Point(6, 210)
        Me.grpGasMeter3.Size = New System.Drawing.Size(464, 99)
        Me.grpGasMeter3.Name = "grpGasMeter3"
        Me.grpGasMeter3.TabIndex = 3
        Me.grpGasMeter3.Text = "Gas Meter #3"
        '
        'lblGasMeter3Use
        '
        Me.lblGasMeter3Use.Location = New System.Drawing.Point(120, 43)
        Me.lblGasMeter3Use.Size = New System.Drawing.Size(100, 17)
        Me.lblGasMeter3Use.Name = "lblGasMeter3Use"
        Me.lblGasMeter3Use.TabIndex = 0
        Me.lblGasMeter3Use.Text = ""
        Me.lblGasMeter3Use.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGasMeter3Use.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentGasMeter, "GasMeter3Use", True))
        '
        'lblGasMeter3Use2
        '
        Me.lblGasMeter3Use2.Location = New System.Drawing.Point(8, 46)
        Me.lblGasMeter3Use2.Size = New System.Drawing.Size(108, 17)
        Me.lblGasMeter3Use2.Name = "lblGasMeter3Use2"
        Me.lblGasMeter3Use2.TabIndex = 1
        Me.lblGasMeter3Use2.Text = "Use :"
        '
        'txtGasMeter3Rate
        '
        Me.txtGasMeter3Rate.Location = New System.Drawing.Point(346, 69)
        Me.txtGasMeter3Rate.Size = New System.Drawing.Size(100, 20)
        Me.txtGasMeter3Rate.Name = "txtGasMeter3Rate"
        Me.txtGasMeter3Rate.TabIndex = 2
        Me.txtGasMeter3Rate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasMeter3Rate", True))
        '
        'lblGasMeter3Rate2
        '
        Me.lblGasMeter3Rate2.Location = New System.Drawing.Point(234, 72)
        Me.lblGasMeter3Rate2.Size = New System.Drawing.Size(108, 17)
        Me.lblGasMeter3Rate2.Name = "lblGasMeter3Rate2"
        Me.lblGasMeter3Rate2.TabIndex = 3
        Me.lblGasMeter3Rate2.Text = "Mcfd :"
        '
        'lblGasMeter3ChartType
        '
        Me.lblGasMeter3ChartType.Location = New System.Drawing.Point(120, 20)
        Me.lblGasMeter3ChartType.Size = New System.Drawing.Size(100, 17)
        Me.lblGasMeter3ChartType.Name = "lblGasMeter3ChartType"
        Me.lblGasMeter3ChartType.TabIndex = 4
        Me.lblGasMeter3ChartType.Text = ""
        Me.lblGasMeter3ChartType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGasMeter3ChartType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentGasMeter, "GasMeter3Type", True))
        '
        'lblGasMeter3Coefficient
        '
        Me.lblGasMeter3Coefficient.Location = New System.Drawing.Point(346, 20)
        Me.lblGasMeter3Coefficient.Size = New System.Drawing.Size(100, 17)
        Me.lblGasMeter3Coefficient.Name = "lblGasMeter3Coefficient"
        Me.lblGasMeter3Coefficient.TabIndex = 5
        Me.lblGasMeter3Coefficient.Text = ""
        Me.lblGasMeter3Coefficient.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGasMeter3Coefficient.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsEquipmentGasMeter, "GasMeter3Coefficient", True))
        '
        'lblGasMeter3Coefficient2
        '
        Me.lblGasMeter3Coefficient2.Location = New System.Drawing.Point(234, 23)
        Me.lblGasMeter3Coefficient2.Size = New System.Drawing.Size(108, 17)
        Me.lblGasMeter3Coefficient2.Name = "lblGasMeter3Coefficient2"
        Me.lblGasMeter3Coefficient2.TabIndex = 6
        Me.lblGasMeter3Coefficient2.Text = "Coefficient :"
        '
        'lblGasMeter3ChartType2
        '
        Me.lblGasMeter3ChartType2.Location = New System.Drawing.Point(8, 23)
        Me.lblGasMeter3ChartType2.Size = New System.Drawing.Size(108, 17)
        Me.lblGasMeter3ChartType2.Name = "lblGasMeter3ChartType2"
        Me.lblGasMeter3ChartType2.TabIndex = 7
        Me.lblGasMeter3ChartType2.Text = "Chart Type :"
        '
        'lblGasMeter3Differential
        '
        Me.lblGasMeter3Differential.Location = New System.Drawing.Point(8, 72)
        Me.lblGasMeter3Differential.Size = New System.Drawing.Size(108, 17)
        Me.lblGasMeter3Differential.Name = "lblGasMeter3Differential"
        Me.lblGasMeter3Differential.TabIndex = 8
        Me.lblGasMeter3Differential.Text = "Differential :"
        '
        'lblGasMeter3LinePres
        '
        Me.lblGasMeter3LinePres.Location = New System.Drawing.Point(234, 46)
        Me.lblGasMeter3LinePres.Size = New System.Drawing.Size(108, 17)
        Me.lblGasMeter3LinePres.Name = "lblGasMeter3LinePres"
        Me.lblGasMeter3LinePres.TabIndex = 9
        Me.lblGasMeter3LinePres.Text = "Line Pres :"
        '
        'txtGasMeter3Differential
        '
        Me.txtGasMeter3Differential.Location = New System.Drawing.Point(120, 69)
        Me.txtGasMeter3Differential.Size = New System.Drawing.Size(100, 20)
        Me.txtGasMeter3Differential.Name = "txtGasMeter3Differential"
        Me.txtGasMeter3Differential.TabIndex = 10
        Me.txtGasMeter3Differential.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasDifferential3", True))
        '
        'txtGasMeter3LinePres
        '
        Me.txtGasMeter3LinePres.Location = New System.Drawing.Point(346, 43)
        Me.txtGasMeter3LinePres.Size = New System.Drawing.Size(100, 20)
        Me.txtGasMeter3LinePres.Name = "txtGasMeter3LinePres"
        Me.txtGasMeter3LinePres.TabIndex = 11
        Me.txtGasMeter3LinePres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasLinePressure3", True))
        '
        'pnlTnkGauges
        '
        Me.pnlTnkGauges.Controls.Add(Me.Label344)
        Me.pnlTnkGauges.Controls.Add(Me.m_txtRunTicketOpenGaugeFeet)
        Me.pnlTnkGauges.Controls.Add(Me.m_txtRunTicketOpenGaugeInch)
        Me.pnlTnkGauges.Controls.Add(Me.Label345)
        Me.pnlTnkGauges.Controls.Add(Me.m_txtRunTicketCloseGaugeFeet)
        Me.pnlTnkGauges.Controls.Add(Me.m_txtRunTicketCloseGaugeInch)
        Me.pnlTnkGauges.Location = New System.Drawing.Point(85, 72)
        Me.pnlTnkGauges.Size = New System.Drawing.Size(210, 44)
        Me.pnlTnkGauges.Name = "pnlTnkGauges"
        Me.pnlTnkGauges.TabIndex = 2
        '
        'pnlLACT
        '
        Me.pnlLACT.Controls.Add(Me.Label341)
        Me.pnlLACT.Controls.Add(Me.txtOpenReading)
        Me.pnlLACT.Controls.Add(Me.Label342)
        Me.pnlLACT.Controls.Add(Me.txtCloseReading)
        Me.pnlLACT.Controls.Add(Me.Label343)
        Me.pnlLACT.Controls.Add(Me.txtTktMtrFactor)
        Me.pnlLACT.Location = New System.Drawing.Point(85, 72)
        Me.pnlLACT.Size = New System.Drawing.Size(210, 68)
        Me.pnlLACT.Name = "pnlLACT"
        Me.pnlLACT.TabIndex = 3
        Me.pnlLACT.Visible = False
        '
        'txtTktMtrFactor
        '
        Me.txtTktMtrFactor.Location = New System.Drawing.Point(95, 44)
        Me.txtTktMtrFactor.Size = New System.Drawing.Size(80, 20)
        Me.txtTktMtrFactor.Name = "txtTktMtrFactor"
        Me.txtTktMtrFactor.TabIndex = 2
        Me.txtTktMtrFactor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "TicketMtrFactor", True))
        '
        'm_bsEquipmentGasMeter
        '
        Me.m_bsEquipmentGasMeter.DataMember = "EquipmentGasMeter"
        Me.m_bsEquipmentGasMeter.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsEquipmentDataCollected
        '
        Me.m_bsEquipmentDataCollected.DataMember = "EquipmentDataCollected"
        Me.m_bsEquipmentDataCollected.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsEquipmentOther
        '
        Me.m_bsEquipmentOther.DataMember = "EquipmentOther"
        Me.m_bsEquipmentOther.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsEquipmentTank
        '
        Me.m_bsEquipmentTank.DataMember = "EquipmentTank"
        Me.m_bsEquipmentTank.DataSource = Me.m_dsWinPumperPal
        '
        'Description
        '
        Me.Description.Name = "Description"
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        '
        'CalcVolume
        '
        Me.CalcVolume.Name = "CalcVolume"
        Me.CalcVolume.DataPropertyName = "CalcVolume"
        Me.CalcVolume.HeaderText = "Volume"
        Me.CalcVolume.Name = "CalcVolume"
        Me.CalcVolume.ReadOnly = True
        '
        'm_txtDailyTankFtBottom10
        '
        Me.m_txtDailyTankFtBottom10.Location = New System.Drawing.Point(94, 60)
        Me.m_txtDailyTankFtBottom10.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtBottom10.Name = "m_txtDailyTankFtBottom10"
        Me.m_txtDailyTankFtBottom10.TabIndex = 0
        '
        'LabelControl41
        '
        Me.LabelControl41.Location = New System.Drawing.Point(6, 518)
        Me.LabelControl41.Size = New System.Drawing.Size(100, 17)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.TabIndex = 0
        Me.LabelControl41.Text = ""
        Me.LabelControl41.Visible = False
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(1014, 194)
        Me.Panel8.Size = New System.Drawing.Size(200, 100)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.TabIndex = 1
        Me.Panel8.Visible = False
        '
        'm_txtDailyTankInchTop10
        '
        Me.m_txtDailyTankInchTop10.Location = New System.Drawing.Point(136, 37)
        Me.m_txtDailyTankInchTop10.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchTop10.Name = "m_txtDailyTankInchTop10"
        Me.m_txtDailyTankInchTop10.TabIndex = 1
        '
        'm_txtDailyTankFtTop10
        '
        Me.m_txtDailyTankFtTop10.Location = New System.Drawing.Point(94, 37)
        Me.m_txtDailyTankFtTop10.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtTop10.Name = "m_txtDailyTankFtTop10"
        Me.m_txtDailyTankFtTop10.TabIndex = 2
        '
        'LabelControl42
        '
        Me.LabelControl42.Location = New System.Drawing.Point(120, 518)
        Me.LabelControl42.Size = New System.Drawing.Size(100, 17)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.TabIndex = 2
        Me.LabelControl42.Text = ""
        Me.LabelControl42.Visible = False
        '
        'Label287
        '
        Me.Label287.Location = New System.Drawing.Point(6, 564)
        Me.Label287.Size = New System.Drawing.Size(100, 17)
        Me.Label287.Name = "Label287"
        Me.Label287.TabIndex = 3
        Me.Label287.Text = ""
        Me.Label287.Visible = False
        '
        'm_gbTank9
        '
        Me.m_gbTank9.Controls.Add(Me.m_lblDailyTankUse9)
        Me.m_gbTank9.Controls.Add(Me.lblTankPurchNo9)
        Me.m_gbTank9.Controls.Add(Me.Label330)
        Me.m_gbTank9.Controls.Add(Me.m_txtDailyTankFtTop9)
        Me.m_gbTank9.Controls.Add(Me.m_txtDailyTankInchTop9)
        Me.m_gbTank9.Controls.Add(Me.m_lblDailyTankBbl9)
        Me.m_gbTank9.Controls.Add(Me.Label331)
        Me.m_gbTank9.Controls.Add(Me.m_txtDailyTankFtBottom9)
        Me.m_gbTank9.Controls.Add(Me.m_txtDailyTankInchBottom9)
        Me.m_gbTank9.Controls.Add(Me.lblTankStock9)
        Me.m_gbTank9.Location = New System.Drawing.Point(520, 20)
        Me.m_gbTank9.Size = New System.Drawing.Size(242, 88)
        Me.m_gbTank9.Name = "m_gbTank9"
        Me.m_gbTank9.TabIndex = 0
        Me.m_gbTank9.Text = "Tank 9"
        '
        'm_lblDailyTankUse9
        '
        Me.m_lblDailyTankUse9.Location = New System.Drawing.Point(6, 16)
        Me.m_lblDailyTankUse9.Size = New System.Drawing.Size(120, 17)
        Me.m_lblDailyTankUse9.Name = "m_lblDailyTankUse9"
        Me.m_lblDailyTankUse9.TabIndex = 0
        Me.m_lblDailyTankUse9.Text = ""
        '
        'm_lblDailyTankBbl9
        '
        Me.m_lblDailyTankBbl9.Location = New System.Drawing.Point(180, 40)
        Me.m_lblDailyTankBbl9.Size = New System.Drawing.Size(56, 17)
        Me.m_lblDailyTankBbl9.Name = "m_lblDailyTankBbl9"
        Me.m_lblDailyTankBbl9.TabIndex = 1
        Me.m_lblDailyTankBbl9.Text = ""
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(800, 194)
        Me.Panel6.Size = New System.Drawing.Size(200, 100)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.TabIndex = 4
        Me.Panel6.Visible = False
        '
        'm_txtDailyTankInchBottom9
        '
        Me.m_txtDailyTankInchBottom9.Location = New System.Drawing.Point(136, 60)
        Me.m_txtDailyTankInchBottom9.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchBottom9.Name = "m_txtDailyTankInchBottom9"
        Me.m_txtDailyTankInchBottom9.TabIndex = 2
        '
        'm_txtDailyTankFtBottom9
        '
        Me.m_txtDailyTankFtBottom9.Location = New System.Drawing.Point(94, 60)
        Me.m_txtDailyTankFtBottom9.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtBottom9.Name = "m_txtDailyTankFtBottom9"
        Me.m_txtDailyTankFtBottom9.TabIndex = 3
        '
        'LabelControl43
        '
        Me.LabelControl43.Location = New System.Drawing.Point(234, 518)
        Me.LabelControl43.Size = New System.Drawing.Size(100, 17)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.TabIndex = 5
        Me.LabelControl43.Text = ""
        Me.LabelControl43.Visible = False
        '
        'Panel25
        '
        Me.Panel25.Location = New System.Drawing.Point(6, 412)
        Me.Panel25.Size = New System.Drawing.Size(200, 100)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.TabIndex = 6
        Me.Panel25.Visible = False
        '
        'm_txtDailyTankInchTop9
        '
        Me.m_txtDailyTankInchTop9.Location = New System.Drawing.Point(136, 37)
        Me.m_txtDailyTankInchTop9.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchTop9.Name = "m_txtDailyTankInchTop9"
        Me.m_txtDailyTankInchTop9.TabIndex = 4
        '
        'm_txtDailyTankFtTop9
        '
        Me.m_txtDailyTankFtTop9.Location = New System.Drawing.Point(94, 37)
        Me.m_txtDailyTankFtTop9.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtTop9.Name = "m_txtDailyTankFtTop9"
        Me.m_txtDailyTankFtTop9.TabIndex = 5
        '
        'LabelControl44
        '
        Me.LabelControl44.Location = New System.Drawing.Point(6, 541)
        Me.LabelControl44.Size = New System.Drawing.Size(100, 17)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.TabIndex = 7
        Me.LabelControl44.Text = ""
        Me.LabelControl44.Visible = False
        '
        'Label290
        '
        Me.Label290.Location = New System.Drawing.Point(120, 564)
        Me.Label290.Size = New System.Drawing.Size(100, 17)
        Me.Label290.Name = "Label290"
        Me.Label290.TabIndex = 8
        Me.Label290.Text = ""
        Me.Label290.Visible = False
        '
        'm_gbTank8
        '
        Me.m_gbTank8.Controls.Add(Me.m_lblDailyTankUse8)
        Me.m_gbTank8.Controls.Add(Me.lblTankPurchNo8)
        Me.m_gbTank8.Controls.Add(Me.Label328)
        Me.m_gbTank8.Controls.Add(Me.m_txtDailyTankFtTop8)
        Me.m_gbTank8.Controls.Add(Me.m_txtDailyTankInchTop8)
        Me.m_gbTank8.Controls.Add(Me.m_lblDailyTankBbl8)
        Me.m_gbTank8.Controls.Add(Me.Label329)
        Me.m_gbTank8.Controls.Add(Me.m_txtDailyTankFtBottom8)
        Me.m_gbTank8.Controls.Add(Me.m_txtDailyTankInchBottom8)
        Me.m_gbTank8.Controls.Add(Me.lblTankStock8)
        Me.m_gbTank8.Location = New System.Drawing.Point(264, 20)
        Me.m_gbTank8.Size = New System.Drawing.Size(242, 88)
        Me.m_gbTank8.Name = "m_gbTank8"
        Me.m_gbTank8.TabIndex = 1
        Me.m_gbTank8.Text = "Tank 8"
        '
        'm_lblDailyTankUse8
        '
        Me.m_lblDailyTankUse8.Location = New System.Drawing.Point(6, 16)
        Me.m_lblDailyTankUse8.Size = New System.Drawing.Size(120, 17)
        Me.m_lblDailyTankUse8.Name = "m_lblDailyTankUse8"
        Me.m_lblDailyTankUse8.TabIndex = 0
        Me.m_lblDailyTankUse8.Text = ""
        '
        'm_lblDailyTankBbl8
        '
        Me.m_lblDailyTankBbl8.Location = New System.Drawing.Point(180, 40)
        Me.m_lblDailyTankBbl8.Size = New System.Drawing.Size(56, 17)
        Me.m_lblDailyTankBbl8.Name = "m_lblDailyTankBbl8"
        Me.m_lblDailyTankBbl8.TabIndex = 1
        Me.m_lblDailyTankBbl8.Text = ""
        '
        'Panel26
        '
        Me.Panel26.Location = New System.Drawing.Point(220, 412)
        Me.Panel26.Size = New System.Drawing.Size(200, 100)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.TabIndex = 9
        Me.Panel26.Visible = False
        '
        'm_txtDailyTankInchBottom8
        '
        Me.m_txtDailyTankInchBottom8.Location = New System.Drawing.Point(136, 60)
        Me.m_txtDailyTankInchBottom8.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchBottom8.Name = "m_txtDailyTankInchBottom8"
        Me.m_txtDailyTankInchBottom8.TabIndex = 2
        '
        'm_txtDailyTankFtBottom8
        '
        Me.m_txtDailyTankFtBottom8.Location = New System.Drawing.Point(94, 60)
        Me.m_txtDailyTankFtBottom8.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtBottom8.Name = "m_txtDailyTankFtBottom8"
        Me.m_txtDailyTankFtBottom8.TabIndex = 3
        '
        'LabelControl45
        '
        Me.LabelControl45.Location = New System.Drawing.Point(120, 541)
        Me.LabelControl45.Size = New System.Drawing.Size(100, 17)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.TabIndex = 10
        Me.LabelControl45.Text = ""
        Me.LabelControl45.Visible = False
        '
        'Panel27
        '
        Me.Panel27.Location = New System.Drawing.Point(434, 412)
        Me.Panel27.Size = New System.Drawing.Size(200, 100)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.TabIndex = 11
        Me.Panel27.Visible = False
        '
        'm_txtDailyTankInchTop8
        '
        Me.m_txtDailyTankInchTop8.Location = New System.Drawing.Point(136, 37)
        Me.m_txtDailyTankInchTop8.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchTop8.Name = "m_txtDailyTankInchTop8"
        Me.m_txtDailyTankInchTop8.TabIndex = 4
        '
        'm_txtDailyTankFtTop8
        '
        Me.m_txtDailyTankFtTop8.Location = New System.Drawing.Point(94, 37)
        Me.m_txtDailyTankFtTop8.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtTop8.Name = "m_txtDailyTankFtTop8"
        Me.m_txtDailyTankFtTop8.TabIndex = 5
        '
        'LabelControl46
        '
        Me.LabelControl46.Location = New System.Drawing.Point(234, 541)
        Me.LabelControl46.Size = New System.Drawing.Size(100, 17)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.TabIndex = 12
        Me.LabelControl46.Text = ""
        Me.LabelControl46.Visible = False
        '
        'Label293
        '
        Me.Label293.Location = New System.Drawing.Point(234, 564)
        Me.Label293.Size = New System.Drawing.Size(100, 17)
        Me.Label293.Name = "Label293"
        Me.Label293.TabIndex = 13
        Me.Label293.Text = ""
        Me.Label293.Visible = False
        '
        'Label294
        '
        Me.Label294.Location = New System.Drawing.Point(6, 587)
        Me.Label294.Size = New System.Drawing.Size(100, 17)
        Me.Label294.Name = "Label294"
        Me.Label294.TabIndex = 14
        Me.Label294.Text = ""
        Me.Label294.Visible = False
        '
        'm_bsLeaseSummary
        '
        Me.m_bsLeaseSummary.DataMember = "Lease"
        Me.m_bsLeaseSummary.DataSource = Me.m_dsWinPumperPal
        '
        'cboLeaseSummary
        '
        Me.cboLeaseSummary.Location = New System.Drawing.Point(55, 6)
        Me.cboLeaseSummary.Size = New System.Drawing.Size(230, 20)
        Me.cboLeaseSummary.Name = "cboLeaseSummary"
        Me.cboLeaseSummary.TabIndex = 3
        Me.cboLeaseSummary.Properties.DataSource = Me.m_bsLeaseSummary
        Me.cboLeaseSummary.Properties.DisplayMember = "LeaseName"
        Me.cboLeaseSummary.Properties.ValueMember = "PropertyNumber"
        Me.cboLeaseSummary.Properties.NullText = ""
        Me.cboLeaseSummary.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LeaseName", "")})
        Me.cboLeaseSummary.Properties.ShowHeader = False
        '
        'seGaugeSheetStartDay
        '
        Me.seGaugeSheetStartDay.Location = New System.Drawing.Point(871, 6)
        Me.seGaugeSheetStartDay.Size = New System.Drawing.Size(60, 20)
        Me.seGaugeSheetStartDay.Name = "seGaugeSheetStartDay"
        Me.seGaugeSheetStartDay.TabIndex = 1
        Me.seGaugeSheetStartDay.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsLeaseSummary, "GaugeSheetStartDay", True))
        Me.seGaugeSheetStartDay.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seGaugeSheetStartDay.Properties.MaxValue = New Decimal(New Integer() {28, 0, 0, 0})
        '
        'lblGaugeSheetStartDate
        '
        Me.lblGaugeSheetStartDate.Location = New System.Drawing.Point(759, 9)
        Me.lblGaugeSheetStartDate.Size = New System.Drawing.Size(108, 17)
        Me.lblGaugeSheetStartDate.Name = "lblGaugeSheetStartDate"
        Me.lblGaugeSheetStartDate.TabIndex = 2
        Me.lblGaugeSheetStartDate.Text = "Gauge Sheet Start Day :"
        '
        'm_bsCompany
        '
        Me.m_bsCompany.DataMember = "Company"
        Me.m_bsCompany.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsPumper
        '
        Me.m_bsPumper.DataMember = "Pumper"
        Me.m_bsPumper.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyWaterHauls
        '
        Me.m_bsDailyWaterHauls.DataMember = "DailyWaterHauls"
        Me.m_bsDailyWaterHauls.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDailyStatus
        '
        Me.m_bsDailyStatus.DataMember = "DailyStatus"
        Me.m_bsDailyStatus.DataSource = Me.m_dsWinPumperPal
        '
        'btnOptions
        '
        Me.btnOptions.Location = New System.Drawing.Point(1010, 4)
        Me.btnOptions.Size = New System.Drawing.Size(80, 24)
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.TabIndex = 4
        Me.btnOptions.Text = "Options"
        Me.btnOptions.UseVisualStyleBackColor = True
        Me.btnOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'cmOptions
        '
        Me.cmOptions.Name = "cmOptions"
        Me.cmOptions.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsSendRoute, Me.tsRetrieveRoute, Me.tsChangeRoute, Me.tsCreateRoute, Me.tsTransferLeases, Me.tsBackup, Me.tsBackupSpecifyLocation, Me.tsRestore, Me.tsDatabaseMaintenance, Me.tsRollOff, Me.tsAutomaticAutofill, Me.tsLoadSCADA, Me.tsChangePropertyNumber, Me.tsChangePumperNumber, Me.tsChangeCompanyName, Me.tsSettings, Me.tsShowGridTotal, Me.tsUnCheckAllLeases, Me.tsCheckForEquipRecords, Me.tsSetDateForTesting, Me.tsCheckForUpdates, Me.tsHelp, Me.tsShortcutKeys, Me.tsHelpDesk, Me.tsEmailSupport, Me.tsTechnicalSupportInfo, Me.tsRemoteSupport, Me.tsTeamViewer, Me.tsSupremo, Me.tsChangeRegistration, Me.tsAbout})
        Me.cmOptions.Name = "cmOptions"
        Me.cmOptions.Size = New System.Drawing.Size(230, 700)
        '
        'btnAddStatus
        '
        Me.btnAddStatus.Location = New System.Drawing.Point(6, 6)
        Me.btnAddStatus.Size = New System.Drawing.Size(75, 24)
        Me.btnAddStatus.Name = "btnAddStatus"
        Me.btnAddStatus.TabIndex = 6
        Me.btnAddStatus.Text = "Add"
        Me.btnAddStatus.UseVisualStyleBackColor = True
        '
        'm_bsDailyWellTest
        '
        Me.m_bsDailyWellTest.DataMember = "DailyWellTest"
        Me.m_bsDailyWellTest.DataSource = Me.m_dsWinPumperPal
        '
        'grdWelltest
        '
        Me.grdWelltest.Location = New System.Drawing.Point(6, 36)
        Me.grdWelltest.Size = New System.Drawing.Size(700, 160)
        Me.grdWelltest.Name = "grdWelltest"
        Me.grdWelltest.TabIndex = 8
        Me.grdWelltest.DataSource = Me.m_bsDailyWellTest
        Me.grdWelltest.MainView = Me.gvWelltest
        Me.grdWelltest.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvWelltest})
        '
        'btnAddWelltest
        '
        Me.btnAddWelltest.Location = New System.Drawing.Point(6, 6)
        Me.btnAddWelltest.Size = New System.Drawing.Size(75, 24)
        Me.btnAddWelltest.Name = "btnAddWelltest"
        Me.btnAddWelltest.TabIndex = 9
        Me.btnAddWelltest.Text = "Add"
        Me.btnAddWelltest.UseVisualStyleBackColor = True
        '
        'txtBw
        '
        Me.txtBw.Location = New System.Drawing.Point(118, 254)
        Me.txtBw.Size = New System.Drawing.Size(100, 20)
        Me.txtBw.Name = "txtBw"
        Me.txtBw.TabIndex = 10
        Me.txtBw.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "SimpleTestBw", True))
        '
        'txtBo
        '
        Me.txtBo.Location = New System.Drawing.Point(570, 228)
        Me.txtBo.Size = New System.Drawing.Size(100, 20)
        Me.txtBo.Name = "txtBo"
        Me.txtBo.TabIndex = 11
        Me.txtBo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "SimpleTestBo", True))
        '
        'txtOilCut
        '
        Me.txtOilCut.Location = New System.Drawing.Point(344, 228)
        Me.txtOilCut.Size = New System.Drawing.Size(100, 20)
        Me.txtOilCut.Name = "txtOilCut"
        Me.txtOilCut.TabIndex = 12
        Me.txtOilCut.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "TimedTestOilCut", True))
        '
        'txtTotalFluid
        '
        Me.txtTotalFluid.Location = New System.Drawing.Point(118, 228)
        Me.txtTotalFluid.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalFluid.Name = "txtTotalFluid"
        Me.txtTotalFluid.TabIndex = 13
        Me.txtTotalFluid.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "TimedTestTotFluid", True))
        '
        'txtHours
        '
        Me.txtHours.Location = New System.Drawing.Point(528, 202)
        Me.txtHours.Size = New System.Drawing.Size(100, 20)
        Me.txtHours.Name = "txtHours"
        Me.txtHours.TabIndex = 14
        Me.txtHours.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "TimedTestHrs", True))
        '
        'colTankGauge5
        '
        Me.colTankGauge5.Name = "colTankGauge5"
        Me.colTankGauge5.Caption = "Tank #5"
        Me.colTankGauge5.FieldName = "TankGauge5"
        Me.colTankGauge5.Width = 80
        '
        'colTankGauge6
        '
        Me.colTankGauge6.Name = "colTankGauge6"
        Me.colTankGauge6.Caption = "Tank #6"
        Me.colTankGauge6.FieldName = "TankGauge6"
        Me.colTankGauge6.Width = 80
        '
        'colTankGauge7
        '
        Me.colTankGauge7.Name = "colTankGauge7"
        Me.colTankGauge7.Caption = "Tank #7"
        Me.colTankGauge7.FieldName = "TankGauge7"
        Me.colTankGauge7.Width = 80
        '
        'colTankGauge8
        '
        Me.colTankGauge8.Name = "colTankGauge8"
        Me.colTankGauge8.Caption = "Tank #8"
        Me.colTankGauge8.FieldName = "TankGauge8"
        Me.colTankGauge8.Width = 80
        '
        'colTankGauge9
        '
        Me.colTankGauge9.Name = "colTankGauge9"
        Me.colTankGauge9.Caption = "Tank #9"
        Me.colTankGauge9.FieldName = "TankGauge9"
        Me.colTankGauge9.Width = 80
        '
        'colTankGauge10
        '
        Me.colTankGauge10.Name = "colTankGauge10"
        Me.colTankGauge10.Caption = "Tank #10"
        Me.colTankGauge10.FieldName = "TankGauge10"
        Me.colTankGauge10.Width = 80
        '
        'colTankGauge11
        '
        Me.colTankGauge11.Name = "colTankGauge11"
        Me.colTankGauge11.Caption = "Tank #11"
        Me.colTankGauge11.FieldName = "TankGauge11"
        Me.colTankGauge11.Width = 80
        '
        'colTankGauge12
        '
        Me.colTankGauge12.Name = "colTankGauge12"
        Me.colTankGauge12.Caption = "Tank #12"
        Me.colTankGauge12.FieldName = "TankGauge12"
        Me.colTankGauge12.Width = 80
        '
        'colOilSales
        '
        Me.colOilSales.Name = "colOilSales"
        Me.colOilSales.Caption = "Oil Sales"
        Me.colOilSales.DisplayFormat.FormatString = "n1"
        Me.colOilSales.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOilSales.FieldName = "OilSales"
        Me.colOilSales.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OilSales", "{0:n1}")})
        Me.colOilSales.Visible = True
        Me.colOilSales.VisibleIndex = 17
        Me.colOilSales.Width = 62
        '
        'colWaterDisposition
        '
        Me.colWaterDisposition.Name = "colWaterDisposition"
        Me.colWaterDisposition.Caption = "Wtr Disp"
        Me.colWaterDisposition.DisplayFormat.FormatString = "n0"
        Me.colWaterDisposition.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWaterDisposition.FieldName = "WaterDisposition"
        Me.colWaterDisposition.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "WaterDisposition", "{0:n0}")})
        Me.colWaterDisposition.Visible = True
        Me.colWaterDisposition.VisibleIndex = 19
        Me.colWaterDisposition.Width = 67
        '
        'colSource
        '
        Me.colSource.Name = "colSource"
        Me.colSource.Caption = "Source"
        Me.colSource.FieldName = "Source"
        Me.colSource.Visible = True
        Me.colSource.VisibleIndex = 21
        Me.colSource.Width = 78
        '
        'colProducingMethod
        '
        Me.colProducingMethod.Name = "colProducingMethod"
        Me.colProducingMethod.Caption = "Prod Meth"
        Me.colProducingMethod.FieldName = "ProducingMethod"
        Me.colProducingMethod.Visible = True
        Me.colProducingMethod.VisibleIndex = 20
        Me.colProducingMethod.Width = 71
        '
        'colShutInPressure
        '
        Me.colShutInPressure.Name = "colShutInPressure"
        Me.colShutInPressure.Caption = "Sip"
        Me.colShutInPressure.DisplayFormat.FormatString = "n0"
        Me.colShutInPressure.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colShutInPressure.FieldName = "ShutInPressure"
        Me.colShutInPressure.Visible = True
        Me.colShutInPressure.VisibleIndex = 22
        Me.colShutInPressure.Width = 50
        '
        'colShutInHours
        '
        Me.colShutInHours.Name = "colShutInHours"
        Me.colShutInHours.Caption = "Si hrs"
        Me.colShutInHours.DisplayFormat.FormatString = "n1"
        Me.colShutInHours.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colShutInHours.FieldName = "ShutInHours"
        Me.colShutInHours.Visible = True
        Me.colShutInHours.VisibleIndex = 23
        Me.colShutInHours.Width = 50
        '
        'colCheckMeterGasProduction
        '
        Me.colCheckMeterGasProduction.Name = "colCheckMeterGasProduction"
        Me.colCheckMeterGasProduction.Caption = "Gas Ck"
        Me.colCheckMeterGasProduction.DisplayFormat.FormatString = "n0"
        Me.colCheckMeterGasProduction.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCheckMeterGasProduction.FieldName = "CheckMeterGasProduction"
        Me.colCheckMeterGasProduction.Width = 58
        '
        'colOilStock
        '
        Me.colOilStock.Name = "colOilStock"
        Me.colOilStock.Caption = "Oil Stk"
        Me.colOilStock.DisplayFormat.FormatString = "n1"
        Me.colOilStock.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOilStock.FieldName = "OilStock"
        Me.colOilStock.Visible = True
        Me.colOilStock.VisibleIndex = 16
        Me.colOilStock.Width = 54
        '
        'colWaterStock
        '
        Me.colWaterStock.Name = "colWaterStock"
        Me.colWaterStock.Caption = "Wtr Stk"
        Me.colWaterStock.DisplayFormat.FormatString = "n0"
        Me.colWaterStock.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWaterStock.FieldName = "WaterStock"
        Me.colWaterStock.Visible = True
        Me.colWaterStock.VisibleIndex = 18
        Me.colWaterStock.Width = 64
        '
        'colCheckOilProduction
        '
        Me.colCheckOilProduction.Name = "colCheckOilProduction"
        Me.colCheckOilProduction.Caption = "Oil Ck"
        Me.colCheckOilProduction.DisplayFormat.FormatString = "n0"
        Me.colCheckOilProduction.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCheckOilProduction.FieldName = "CheckOilProduction"
        Me.colCheckOilProduction.Width = 50
        '
        'colCheckWaterProduction
        '
        Me.colCheckWaterProduction.Name = "colCheckWaterProduction"
        Me.colCheckWaterProduction.Caption = "Wtr Ck"
        Me.colCheckWaterProduction.DisplayFormat.FormatString = "n0"
        Me.colCheckWaterProduction.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCheckWaterProduction.FieldName = "CheckWaterProduction"
        Me.colCheckWaterProduction.Width = 60
        '
        'colGasPlateSize
        '
        Me.colGasPlateSize.Name = "colGasPlateSize"
        Me.colGasPlateSize.Caption = "Plate"
        Me.colGasPlateSize.DisplayFormat.FormatString = "n3"
        Me.colGasPlateSize.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasPlateSize.FieldName = "GasPlateSize"
        Me.colGasPlateSize.Visible = True
        Me.colGasPlateSize.VisibleIndex = 24
        Me.colGasPlateSize.Width = 50
        '
        'colGasChartType
        '
        Me.colGasChartType.Name = "colGasChartType"
        Me.colGasChartType.Caption = "Chart"
        Me.colGasChartType.FieldName = "GasChartType"
        Me.colGasChartType.Visible = True
        Me.colGasChartType.VisibleIndex = 25
        Me.colGasChartType.Width = 50
        '
        'colGasCoefficient
        '
        Me.colGasCoefficient.Name = "colGasCoefficient"
        Me.colGasCoefficient.Caption = "Coef"
        Me.colGasCoefficient.DisplayFormat.FormatString = "n3"
        Me.colGasCoefficient.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasCoefficient.FieldName = "GasCoefficient"
        Me.colGasCoefficient.Visible = True
        Me.colGasCoefficient.VisibleIndex = 26
        Me.colGasCoefficient.Width = 50
        '
        'colGasCum
        '
        Me.colGasCum.Name = "colGasCum"
        Me.colGasCum.Caption = "Gas Cum"
        Me.colGasCum.DisplayFormat.FormatString = "n0"
        Me.colGasCum.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasCum.FieldName = "GasCum"
        Me.colGasCum.Visible = True
        Me.colGasCum.VisibleIndex = 27
        Me.colGasCum.Width = 50
        '
        'colGasTemperature
        '
        Me.colGasTemperature.Name = "colGasTemperature"
        Me.colGasTemperature.Caption = "Temp"
        Me.colGasTemperature.DisplayFormat.FormatString = "n1"
        Me.colGasTemperature.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasTemperature.FieldName = "GasTemperature"
        Me.colGasTemperature.Visible = True
        Me.colGasTemperature.VisibleIndex = 28
        Me.colGasTemperature.Width = 50
        '
        'colGasDifferential
        '
        Me.colGasDifferential.Name = "colGasDifferential"
        Me.colGasDifferential.Caption = "Diff"
        Me.colGasDifferential.DisplayFormat.FormatString = "n2"
        Me.colGasDifferential.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasDifferential.FieldName = "GasDifferential"
        Me.colGasDifferential.Visible = True
        Me.colGasDifferential.VisibleIndex = 29
        Me.colGasDifferential.Width = 50
        '
        'colReason1
        '
        Me.colReason1.Name = "colReason1"
        Me.colReason1.Caption = "Reason1"
        Me.colReason1.FieldName = "Reason1"
        Me.colReason1.Width = 50
        '
        'colReason2
        '
        Me.colReason2.Name = "colReason2"
        Me.colReason2.Caption = "Reason2"
        Me.colReason2.FieldName = "Reason2"
        Me.colReason2.Width = 50
        '
        'colModified
        '
        Me.colModified.Name = "colModified"
        Me.colModified.Caption = "Modified"
        Me.colModified.FieldName = "Modified"
        Me.colModified.Width = 50
        '
        'colUser
        '
        Me.colUser.Name = "colUser"
        Me.colUser.Caption = "User"
        Me.colUser.FieldName = "User"
        Me.colUser.Width = 50
        '
        'colDownTimeHours
        '
        Me.colDownTimeHours.Name = "colDownTimeHours"
        Me.colDownTimeHours.Caption = "Dt"
        Me.colDownTimeHours.DisplayFormat.FormatString = "n1"
        Me.colDownTimeHours.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDownTimeHours.FieldName = "DownTimeHours"
        Me.colDownTimeHours.OptionsColumn.ReadOnly = True
        Me.colDownTimeHours.Width = 50
        '
        'colWaterDrawoff
        '
        Me.colWaterDrawoff.Name = "colWaterDrawoff"
        Me.colWaterDrawoff.Caption = "Drawoff"
        Me.colWaterDrawoff.DisplayFormat.FormatString = "n1"
        Me.colWaterDrawoff.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWaterDrawoff.FieldName = "WaterDrawoff"
        Me.colWaterDrawoff.Visible = True
        Me.colWaterDrawoff.VisibleIndex = 30
        Me.colWaterDrawoff.Width = 61
        '
        'colOilAdjustment
        '
        Me.colOilAdjustment.Name = "colOilAdjustment"
        Me.colOilAdjustment.Caption = "Oil Adj"
        Me.colOilAdjustment.DisplayFormat.FormatString = "n1"
        Me.colOilAdjustment.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOilAdjustment.FieldName = "OilAdjustment"
        Me.colOilAdjustment.Visible = True
        Me.colOilAdjustment.VisibleIndex = 31
        Me.colOilAdjustment.Width = 66
        '
        'colOilTransferOn
        '
        Me.colOilTransferOn.Name = "colOilTransferOn"
        Me.colOilTransferOn.Caption = "Oil TO"
        Me.colOilTransferOn.DisplayFormat.FormatString = "n1"
        Me.colOilTransferOn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOilTransferOn.FieldName = "OilTransferOn"
        Me.colOilTransferOn.Visible = True
        Me.colOilTransferOn.VisibleIndex = 32
        Me.colOilTransferOn.Width = 62
        '
        'colWaterTransferOn
        '
        Me.colWaterTransferOn.Name = "colWaterTransferOn"
        Me.colWaterTransferOn.Caption = "Wtr TO"
        Me.colWaterTransferOn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWaterTransferOn.FieldName = "WaterTransferOn"
        Me.colWaterTransferOn.Visible = True
        Me.colWaterTransferOn.VisibleIndex = 33
        Me.colWaterTransferOn.Width = 63
        '
        'colTestDate
        '
        Me.colTestDate.Name = "colTestDate"
        Me.colTestDate.Caption = "TestDate"
        Me.colTestDate.DisplayFormat.FormatString = "MM/dd/yy"
        Me.colTestDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colTestDate.FieldName = "TestDate"
        Me.colTestDate.Width = 50
        '
        'colStatusDate
        '
        Me.colStatusDate.Name = "colStatusDate"
        Me.colStatusDate.Caption = "StatusDate"
        Me.colStatusDate.DisplayFormat.FormatString = "MM/dd/yy"
        Me.colStatusDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colStatusDate.FieldName = "StatusDate"
        Me.colStatusDate.Width = 50
        '
        'colProcessingStatus
        '
        Me.colProcessingStatus.Name = "colProcessingStatus"
        Me.colProcessingStatus.Caption = "ProcessingStatus"
        Me.colProcessingStatus.FieldName = "ProcessingStatus"
        Me.colProcessingStatus.Width = 50
        '
        'colProcessingMessage
        '
        Me.colProcessingMessage.Name = "colProcessingMessage"
        Me.colProcessingMessage.Caption = "ProcessingMessage"
        Me.colProcessingMessage.FieldName = "ProcessingMessage"
        Me.colProcessingMessage.Width = 50
        '
        'colPropertyNumber
        '
        Me.colPropertyNumber.Name = "colPropertyNumber"
        Me.colPropertyNumber.Caption = "Prop No"
        Me.colPropertyNumber.FieldName = "PropertyNumber"
        Me.colPropertyNumber.Visible = True
        Me.colPropertyNumber.VisibleIndex = 34
        '
        'm_pnlWellhead
        '
        Me.m_pnlWellhead.Controls.Add(Me.grpWellhead)
        Me.m_pnlWellhead.Controls.Add(Me.grpDailyPumpingUnit)
        Me.m_pnlWellhead.Controls.Add(Me.grpDailyPumpingUnitDriver)
        Me.m_pnlWellhead.AutoScroll = True
        Me.m_pnlWellhead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_pnlWellhead.Size = New System.Drawing.Size(984, 466)
        Me.m_pnlWellhead.Name = "m_pnlWellhead"
        Me.m_pnlWellhead.TabIndex = 0
        '
        'grpWellhead
        '
        Me.grpWellhead.Controls.Add(Me.Label105)
        Me.grpWellhead.Controls.Add(Me.cboStatus)
        Me.grpWellhead.Controls.Add(Me.Label107)
        Me.grpWellhead.Controls.Add(Me.cboProducingMethod_)
        Me.grpWellhead.Controls.Add(Me.Label109)
        Me.grpWellhead.Controls.Add(Me.txtTbgPres)
        Me.grpWellhead.Controls.Add(Me.Label110)
        Me.grpWellhead.Controls.Add(Me.txtCsgPres)
        Me.grpWellhead.Controls.Add(Me.Label112)
        Me.grpWellhead.Controls.Add(Me.txtChokeSize)
        Me.grpWellhead.Controls.Add(Me.Label113)
        Me.grpWellhead.Controls.Add(Me.txtSIPressure)
        Me.grpWellhead.Controls.Add(Me.Label114)
        Me.grpWellhead.Controls.Add(Me.txtSIHours)
        Me.grpWellhead.Controls.Add(Me.Label115)
        Me.grpWellhead.Controls.Add(Me.m_txtDailyWellheadDownTime)
        Me.grpWellhead.Controls.Add(Me.lblDowntimeReasons)
        Me.grpWellhead.Controls.Add(Me.lblDowntimeReason1)
        Me.grpWellhead.Controls.Add(Me.cboReasons1)
        Me.grpWellhead.Controls.Add(Me.lblDowntimeReason2)
        Me.grpWellhead.Controls.Add(Me.cboReasons2)
        Me.grpWellhead.Controls.Add(Me.lblBHP)
        Me.grpWellhead.Controls.Add(Me.txtBHP)
        Me.grpWellhead.Controls.Add(Me.lblFreq)
        Me.grpWellhead.Controls.Add(Me.txtFreq)
        Me.grpWellhead.Controls.Add(Me.Label116)
        Me.grpWellhead.Controls.Add(Me.txtComment)
        Me.grpWellhead.Controls.Add(Me.btnClearCommentsAndReasons)
        Me.grpWellhead.Location = New System.Drawing.Point(6, 6)
        Me.grpWellhead.Size = New System.Drawing.Size(648, 249)
        Me.grpWellhead.Name = "grpWellhead"
        Me.grpWellhead.TabIndex = 2
        Me.grpWellhead.Text = "Wellhead"
        '
        'txtComment
        '
        Me.txtComment.Location = New System.Drawing.Point(120, 199)
        Me.txtComment.Size = New System.Drawing.Size(300, 40)
        Me.txtComment.Name = "txtComment"
        Me.txtComment.TabIndex = 2
        Me.txtComment.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "Comments", True))
        '
        'm_txtDailyWellheadDownTime
        '
        Me.m_txtDailyWellheadDownTime.Location = New System.Drawing.Point(346, 98)
        Me.m_txtDailyWellheadDownTime.Size = New System.Drawing.Size(100, 20)
        Me.m_txtDailyWellheadDownTime.Name = "m_txtDailyWellheadDownTime"
        Me.m_txtDailyWellheadDownTime.TabIndex = 3
        '
        'txtSIHours
        '
        Me.txtSIHours.Location = New System.Drawing.Point(120, 98)
        Me.txtSIHours.Size = New System.Drawing.Size(100, 20)
        Me.txtSIHours.Name = "txtSIHours"
        Me.txtSIHours.TabIndex = 4
        Me.txtSIHours.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "ShutInHours", True))
        '
        'txtSIPressure
        '
        Me.txtSIPressure.Location = New System.Drawing.Point(346, 72)
        Me.txtSIPressure.Size = New System.Drawing.Size(100, 20)
        Me.txtSIPressure.Name = "txtSIPressure"
        Me.txtSIPressure.TabIndex = 5
        Me.txtSIPressure.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "ShutInPressure", True))
        '
        'txtChokeSize
        '
        Me.txtChokeSize.Location = New System.Drawing.Point(120, 72)
        Me.txtChokeSize.Size = New System.Drawing.Size(100, 20)
        Me.txtChokeSize.Name = "txtChokeSize"
        Me.txtChokeSize.TabIndex = 6
        Me.txtChokeSize.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "ChokeSize", True))
        '
        'txtCsgPres
        '
        Me.txtCsgPres.Location = New System.Drawing.Point(346, 46)
        Me.txtCsgPres.Size = New System.Drawing.Size(100, 20)
        Me.txtCsgPres.Name = "txtCsgPres"
        Me.txtCsgPres.TabIndex = 7
        Me.txtCsgPres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "CasingPressure", True))
        '
        'txtTbgPres
        '
        Me.txtTbgPres.Location = New System.Drawing.Point(120, 46)
        Me.txtTbgPres.Size = New System.Drawing.Size(100, 20)
        Me.txtTbgPres.Name = "txtTbgPres"
        Me.txtTbgPres.TabIndex = 8
        Me.txtTbgPres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "TubingPressure", True))
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(8, 23)
        Me.Label105.Size = New System.Drawing.Size(108, 17)
        Me.Label105.Name = "Label105"
        Me.Label105.TabIndex = 9
        Me.Label105.Text = "Status :"
        '
        'lblDowntimeReasons
        '
        Me.lblDowntimeReasons.Location = New System.Drawing.Point(8, 124)
        Me.lblDowntimeReasons.Size = New System.Drawing.Size(100, 17)
        Me.lblDowntimeReasons.Name = "lblDowntimeReasons"
        Me.lblDowntimeReasons.TabIndex = 10
        Me.lblDowntimeReasons.Text = "Downtime Reasons"
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(294, 23)
        Me.Label107.Size = New System.Drawing.Size(108, 17)
        Me.Label107.Name = "Label107"
        Me.Label107.TabIndex = 11
        Me.Label107.Text = "Prod Method :"
        '
        'lblDowntimeReason2
        '
        Me.lblDowntimeReason2.Location = New System.Drawing.Point(294, 150)
        Me.lblDowntimeReason2.Size = New System.Drawing.Size(108, 17)
        Me.lblDowntimeReason2.Name = "lblDowntimeReason2"
        Me.lblDowntimeReason2.TabIndex = 12
        Me.lblDowntimeReason2.Text = "Reason 2:"
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(8, 49)
        Me.Label109.Size = New System.Drawing.Size(108, 17)
        Me.Label109.Name = "Label109"
        Me.Label109.TabIndex = 13
        Me.Label109.Text = "Tbg Pres :"
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(234, 49)
        Me.Label110.Size = New System.Drawing.Size(108, 17)
        Me.Label110.Name = "Label110"
        Me.Label110.TabIndex = 14
        Me.Label110.Text = "Csg Pres :"
        '
        'lblDowntimeReason1
        '
        Me.lblDowntimeReason1.Location = New System.Drawing.Point(8, 150)
        Me.lblDowntimeReason1.Size = New System.Drawing.Size(108, 17)
        Me.lblDowntimeReason1.Name = "lblDowntimeReason1"
        Me.lblDowntimeReason1.TabIndex = 15
        Me.lblDowntimeReason1.Text = "Reason 1:"
        '
        'txtLWTR
        '
        Me.txtLWTR.Location = New System.Drawing.Point(304, 72)
        Me.txtLWTR.Size = New System.Drawing.Size(100, 20)
        Me.txtLWTR.Name = "txtLWTR"
        Me.txtLWTR.TabIndex = 0
        Me.txtLWTR.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "LWTR", True))
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(8, 75)
        Me.Label112.Size = New System.Drawing.Size(108, 17)
        Me.Label112.Name = "Label112"
        Me.Label112.TabIndex = 16
        Me.Label112.Text = "Choke :"
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(234, 75)
        Me.Label113.Size = New System.Drawing.Size(108, 17)
        Me.Label113.Name = "Label113"
        Me.Label113.TabIndex = 17
        Me.Label113.Text = "SI Pres :"
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(8, 101)
        Me.Label114.Size = New System.Drawing.Size(108, 17)
        Me.Label114.Name = "Label114"
        Me.Label114.TabIndex = 18
        Me.Label114.Text = "SI Hours :"
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(234, 101)
        Me.Label115.Size = New System.Drawing.Size(108, 17)
        Me.Label115.Name = "Label115"
        Me.Label115.TabIndex = 19
        Me.Label115.Text = "Downtime :"
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(8, 202)
        Me.Label116.Size = New System.Drawing.Size(108, 17)
        Me.Label116.Name = "Label116"
        Me.Label116.TabIndex = 20
        Me.Label116.Text = "Comments :"
        '
        'm_pnlRunTickets
        '
        Me.m_pnlRunTickets.Controls.Add(Me.grpRunTickets)
        Me.m_pnlRunTickets.Controls.Add(Me.grpTicket)
        Me.m_pnlRunTickets.Controls.Add(Me.grpTicketDetails)
        Me.m_pnlRunTickets.Controls.Add(Me.grpOilMeter)
        Me.m_pnlRunTickets.AutoScroll = True
        Me.m_pnlRunTickets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_pnlRunTickets.Size = New System.Drawing.Size(1196, 398)
        Me.m_pnlRunTickets.Name = "m_pnlRunTickets"
        Me.m_pnlRunTickets.TabIndex = 0
        '
        'grpRunTickets
        '
        Me.grpRunTickets.Controls.Add(Me.btnAddRunTicket)
        Me.grpRunTickets.Controls.Add(Me.btnSaveRunTicket)
        Me.grpRunTickets.Controls.Add(Me.btnDeleteRunTicket)
        Me.grpRunTickets.Controls.Add(Me.grdRunTickets)
        Me.grpRunTickets.Location = New System.Drawing.Point(6, 6)
        Me.grpRunTickets.Size = New System.Drawing.Size(853, 190)
        Me.grpRunTickets.Name = "grpRunTickets"
        Me.grpRunTickets.TabIndex = 0
        Me.grpRunTickets.Text = "Run Tickets"
        '
        'btnSaveRunTicket
        '
        Me.btnSaveRunTicket.Location = New System.Drawing.Point(97, 20)
        Me.btnSaveRunTicket.Size = New System.Drawing.Size(75, 24)
        Me.btnSaveRunTicket.Name = "btnSaveRunTicket"
        Me.btnSaveRunTicket.TabIndex = 1
        Me.btnSaveRunTicket.Text = "Save"
        Me.btnSaveRunTicket.UseVisualStyleBackColor = True
        '
        'btnDeleteRunTicket
        '
        Me.btnDeleteRunTicket.Location = New System.Drawing.Point(186, 20)
        Me.btnDeleteRunTicket.Size = New System.Drawing.Size(75, 24)
        Me.btnDeleteRunTicket.Name = "btnDeleteRunTicket"
        Me.btnDeleteRunTicket.TabIndex = 2
        Me.btnDeleteRunTicket.Text = "Delete"
        Me.btnDeleteRunTicket.UseVisualStyleBackColor = True
        '
        'btnAddRunTicket
        '
        Me.btnAddRunTicket.Location = New System.Drawing.Point(8, 20)
        Me.btnAddRunTicket.Size = New System.Drawing.Size(75, 24)
        Me.btnAddRunTicket.Name = "btnAddRunTicket"
        Me.btnAddRunTicket.TabIndex = 3
        Me.btnAddRunTicket.Text = "Add"
        Me.btnAddRunTicket.UseVisualStyleBackColor = True
        '
        'grpOilMeter
        '
        Me.grpOilMeter.Controls.Add(Me.Label351)
        Me.grpOilMeter.Controls.Add(Me.txtMeterReading)
        Me.grpOilMeter.Controls.Add(Me.Label352)
        Me.grpOilMeter.Controls.Add(Me.lblPriorMeterReading)
        Me.grpOilMeter.Controls.Add(Me.Label353)
        Me.grpOilMeter.Controls.Add(Me.txtMeterFactor)
        Me.grpOilMeter.Controls.Add(Me.Label354)
        Me.grpOilMeter.Controls.Add(Me.txtMeterBbls)
        Me.grpOilMeter.Controls.Add(Me.chkDailyOilMeterUseOdometer)
        Me.grpOilMeter.Location = New System.Drawing.Point(544, 208)
        Me.grpOilMeter.Size = New System.Drawing.Size(464, 101)
        Me.grpOilMeter.Name = "grpOilMeter"
        Me.grpOilMeter.TabIndex = 1
        Me.grpOilMeter.Text = "&1 Lact Meter"
        '
        'lblPriorMeterReading
        '
        Me.lblPriorMeterReading.Location = New System.Drawing.Point(346, 20)
        Me.lblPriorMeterReading.Size = New System.Drawing.Size(100, 17)
        Me.lblPriorMeterReading.Name = "lblPriorMeterReading"
        Me.lblPriorMeterReading.TabIndex = 1
        Me.lblPriorMeterReading.Text = ""
        Me.lblPriorMeterReading.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        '
        'txtMeterFactor
        '
        Me.txtMeterFactor.Location = New System.Drawing.Point(120, 46)
        Me.txtMeterFactor.Size = New System.Drawing.Size(100, 20)
        Me.txtMeterFactor.Name = "txtMeterFactor"
        Me.txtMeterFactor.TabIndex = 2
        '
        'txtMeterBbls
        '
        Me.txtMeterBbls.Location = New System.Drawing.Point(346, 46)
        Me.txtMeterBbls.Size = New System.Drawing.Size(100, 20)
        Me.txtMeterBbls.Name = "txtMeterBbls"
        Me.txtMeterBbls.TabIndex = 3
        '
        'txtMeterReading
        '
        Me.txtMeterReading.Location = New System.Drawing.Point(120, 20)
        Me.txtMeterReading.Size = New System.Drawing.Size(100, 20)
        Me.txtMeterReading.Name = "txtMeterReading"
        Me.txtMeterReading.TabIndex = 4
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(8, 23)
        Me.Label128.Size = New System.Drawing.Size(108, 17)
        Me.Label128.Name = "Label128"
        Me.Label128.TabIndex = 6
        Me.Label128.Text = "Ticket Date :"
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(254, 23)
        Me.Label129.Size = New System.Drawing.Size(108, 17)
        Me.Label129.Name = "Label129"
        Me.Label129.TabIndex = 7
        Me.Label129.Text = "Ticket Time :"
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(8, 49)
        Me.Label130.Size = New System.Drawing.Size(108, 17)
        Me.Label130.Name = "Label130"
        Me.Label130.TabIndex = 8
        Me.Label130.Text = "Obs Gravity :"
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(234, 49)
        Me.Label131.Size = New System.Drawing.Size(108, 17)
        Me.Label131.Name = "Label131"
        Me.Label131.TabIndex = 9
        Me.Label131.Text = "Obs Temp :"
        '
        'grpTicketDetails
        '
        Me.grpTicketDetails.Controls.Add(Me.Label128)
        Me.grpTicketDetails.Controls.Add(Me.cboActualTicketDate)
        Me.grpTicketDetails.Controls.Add(Me.Label129)
        Me.grpTicketDetails.Controls.Add(Me.dtpTicketTime)
        Me.grpTicketDetails.Controls.Add(Me.Label130)
        Me.grpTicketDetails.Controls.Add(Me.txtObservedGrav)
        Me.grpTicketDetails.Controls.Add(Me.Label131)
        Me.grpTicketDetails.Controls.Add(Me.txtObservedTemp)
        Me.grpTicketDetails.Controls.Add(Me.Label122)
        Me.grpTicketDetails.Controls.Add(Me.txtBSaw)
        Me.grpTicketDetails.Controls.Add(Me.Label123)
        Me.grpTicketDetails.Controls.Add(Me.txtOpenTemp)
        Me.grpTicketDetails.Controls.Add(Me.Label347)
        Me.grpTicketDetails.Controls.Add(Me.txtCloseTemp)
        Me.grpTicketDetails.Controls.Add(Me.Label348)
        Me.grpTicketDetails.Controls.Add(Me.txtSealOn)
        Me.grpTicketDetails.Controls.Add(Me.Label349)
        Me.grpTicketDetails.Controls.Add(Me.txtSealOff)
        Me.grpTicketDetails.Controls.Add(Me.lblTransporter)
        Me.grpTicketDetails.Controls.Add(Me.cboTransporter)
        Me.grpTicketDetails.Controls.Add(Me.Label350)
        Me.grpTicketDetails.Controls.Add(Me.txtTicketComments)
        Me.grpTicketDetails.Location = New System.Drawing.Point(6, 208)
        Me.grpTicketDetails.Size = New System.Drawing.Size(524, 180)
        Me.grpTicketDetails.Name = "grpTicketDetails"
        Me.grpTicketDetails.TabIndex = 2
        Me.grpTicketDetails.Text = "Ticket Details"
        '
        'dtpTicketTime
        '
        Me.dtpTicketTime.Location = New System.Drawing.Point(366, 20)
        Me.dtpTicketTime.Size = New System.Drawing.Size(100, 20)
        Me.dtpTicketTime.Name = "dtpTicketTime"
        Me.dtpTicketTime.TabIndex = 10
        Me.dtpTicketTime.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "TicketTime", True))
        '
        'txtTicketDate
        '
        Me.txtTicketDate.Location = New System.Drawing.Point(205, 168)
        Me.txtTicketDate.Size = New System.Drawing.Size(90, 20)
        Me.txtTicketDate.Name = "txtTicketDate"
        Me.txtTicketDate.TabIndex = 4
        Me.txtTicketDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailyRunTicket, "TicketDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.txtTicketDate.Visible = False
        '
        'txtCloseTemp
        '
        Me.txtCloseTemp.Location = New System.Drawing.Point(120, 98)
        Me.txtCloseTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtCloseTemp.Name = "txtCloseTemp"
        Me.txtCloseTemp.TabIndex = 11
        Me.txtCloseTemp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "CloseTemperature", True))
        '
        'txtOpenTemp
        '
        Me.txtOpenTemp.Location = New System.Drawing.Point(346, 72)
        Me.txtOpenTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtOpenTemp.Name = "txtOpenTemp"
        Me.txtOpenTemp.TabIndex = 12
        Me.txtOpenTemp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "OpenTemperature", True))
        '
        'txtObservedTemp
        '
        Me.txtObservedTemp.Location = New System.Drawing.Point(346, 46)
        Me.txtObservedTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtObservedTemp.Name = "txtObservedTemp"
        Me.txtObservedTemp.TabIndex = 13
        Me.txtObservedTemp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "ObsTemperature", True))
        '
        'txtObservedGrav
        '
        Me.txtObservedGrav.Location = New System.Drawing.Point(120, 46)
        Me.txtObservedGrav.Size = New System.Drawing.Size(100, 20)
        Me.txtObservedGrav.Name = "txtObservedGrav"
        Me.txtObservedGrav.TabIndex = 14
        Me.txtObservedGrav.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "ObsGravity", True))
        '
        'txtBSaw
        '
        Me.txtBSaw.Location = New System.Drawing.Point(120, 72)
        Me.txtBSaw.Size = New System.Drawing.Size(100, 20)
        Me.txtBSaw.Name = "txtBSaw"
        Me.txtBSaw.TabIndex = 15
        Me.txtBSaw.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "Bsaw", True))
        '
        'grpTicket
        '
        Me.grpTicket.Controls.Add(Me.Label338)
        Me.grpTicket.Controls.Add(Me.cboTicketType)
        Me.grpTicket.Controls.Add(Me.Label339)
        Me.grpTicket.Controls.Add(Me.cboRunTicketTankNumber)
        Me.grpTicket.Controls.Add(Me.Label340)
        Me.grpTicket.Controls.Add(Me.txtTicketNoRunTicket)
        Me.grpTicket.Controls.Add(Me.pnlLACT)
        Me.grpTicket.Controls.Add(Me.pnlTnkGauges)
        Me.grpTicket.Controls.Add(Me.Label346)
        Me.grpTicket.Controls.Add(Me.txtBblsOil)
        Me.grpTicket.Controls.Add(Me.txtDispositionCode)
        Me.grpTicket.Controls.Add(Me.lblPurchNo2)
        Me.grpTicket.Controls.Add(Me.lblPurchNo)
        Me.grpTicket.Controls.Add(Me.txtTicketDate)
        Me.grpTicket.Location = New System.Drawing.Point(873, 6)
        Me.grpTicket.Size = New System.Drawing.Size(305, 196)
        Me.grpTicket.Name = "grpTicket"
        Me.grpTicket.TabIndex = 3
        Me.grpTicket.Text = "Ticket"
        '
        'txtDispositionCode
        '
        Me.txtDispositionCode.Location = New System.Drawing.Point(205, 144)
        Me.txtDispositionCode.Size = New System.Drawing.Size(90, 20)
        Me.txtDispositionCode.Name = "txtDispositionCode"
        Me.txtDispositionCode.TabIndex = 5
        Me.txtDispositionCode.ReadOnly = True
        Me.txtDispositionCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailyRunTicket, "DispositionCode", True))
        '
        'txtBblsOil
        '
        Me.txtBblsOil.Location = New System.Drawing.Point(85, 144)
        Me.txtBblsOil.Size = New System.Drawing.Size(80, 20)
        Me.txtBblsOil.Name = "txtBblsOil"
        Me.txtBblsOil.TabIndex = 6
        Me.txtBblsOil.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "Bbls", True))
        '
        'm_txtRunTicketCloseGaugeInch
        '
        Me.m_txtRunTicketCloseGaugeInch.Location = New System.Drawing.Point(88, 23)
        Me.m_txtRunTicketCloseGaugeInch.Size = New System.Drawing.Size(40, 20)
        Me.m_txtRunTicketCloseGaugeInch.Name = "m_txtRunTicketCloseGaugeInch"
        Me.m_txtRunTicketCloseGaugeInch.TabIndex = 1
        '
        'lblBwpd
        '
        Me.lblBwpd.Location = New System.Drawing.Point(570, 254)
        Me.lblBwpd.Size = New System.Drawing.Size(100, 17)
        Me.lblBwpd.Name = "lblBwpd"
        Me.lblBwpd.TabIndex = 15
        Me.lblBwpd.Text = ""
        Me.lblBwpd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBwpd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailyWellTest, "Bwpd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "0"))
        '
        'lblBopd
        '
        Me.lblBopd.Location = New System.Drawing.Point(344, 254)
        Me.lblBopd.Size = New System.Drawing.Size(100, 17)
        Me.lblBopd.Name = "lblBopd"
        Me.lblBopd.TabIndex = 16
        Me.lblBopd.Text = ""
        Me.lblBopd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBopd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailyWellTest, "Bopd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "0.0"))
        '
        'm_txtRunTicketCloseGaugeFeet
        '
        Me.m_txtRunTicketCloseGaugeFeet.Location = New System.Drawing.Point(45, 23)
        Me.m_txtRunTicketCloseGaugeFeet.Size = New System.Drawing.Size(40, 20)
        Me.m_txtRunTicketCloseGaugeFeet.Name = "m_txtRunTicketCloseGaugeFeet"
        Me.m_txtRunTicketCloseGaugeFeet.TabIndex = 2
        '
        'm_txtRunTicketOpenGaugeFeet
        '
        Me.m_txtRunTicketOpenGaugeFeet.Location = New System.Drawing.Point(45, 0)
        Me.m_txtRunTicketOpenGaugeFeet.Size = New System.Drawing.Size(40, 20)
        Me.m_txtRunTicketOpenGaugeFeet.Name = "m_txtRunTicketOpenGaugeFeet"
        Me.m_txtRunTicketOpenGaugeFeet.TabIndex = 3
        '
        'txtTicketNoRunTicket
        '
        Me.txtTicketNoRunTicket.Location = New System.Drawing.Point(205, 46)
        Me.txtTicketNoRunTicket.Size = New System.Drawing.Size(90, 20)
        Me.txtTicketNoRunTicket.Name = "txtTicketNoRunTicket"
        Me.txtTicketNoRunTicket.TabIndex = 7
        Me.txtTicketNoRunTicket.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyRunTicket, "TicketNumber", True))
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(8, 75)
        Me.Label122.Size = New System.Drawing.Size(108, 17)
        Me.Label122.Name = "Label122"
        Me.Label122.TabIndex = 16
        Me.Label122.Text = "BS&&W :"
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(234, 75)
        Me.Label123.Size = New System.Drawing.Size(108, 17)
        Me.Label123.Name = "Label123"
        Me.Label123.TabIndex = 17
        Me.Label123.Text = "Open Temp :"
        '
        'grpWaterHauls
        '
        Me.grpWaterHauls.Controls.Add(Me.btnAddWaterHaul)
        Me.grpWaterHauls.Controls.Add(Me.btnSaveWaterHaul)
        Me.grpWaterHauls.Controls.Add(Me.btnDeleteWaterHaul)
        Me.grpWaterHauls.Controls.Add(Me.grdWaterHauls)
        Me.grpWaterHauls.Location = New System.Drawing.Point(6, 6)
        Me.grpWaterHauls.Size = New System.Drawing.Size(853, 190)
        Me.grpWaterHauls.Name = "grpWaterHauls"
        Me.grpWaterHauls.TabIndex = 0
        Me.grpWaterHauls.Text = "Water Hauls"
        '
        'btnSaveWaterHaul
        '
        Me.btnSaveWaterHaul.Location = New System.Drawing.Point(97, 20)
        Me.btnSaveWaterHaul.Size = New System.Drawing.Size(75, 24)
        Me.btnSaveWaterHaul.Name = "btnSaveWaterHaul"
        Me.btnSaveWaterHaul.TabIndex = 0
        Me.btnSaveWaterHaul.Text = "Save"
        Me.btnSaveWaterHaul.UseVisualStyleBackColor = True
        '
        'btnDeleteWaterHaul
        '
        Me.btnDeleteWaterHaul.Location = New System.Drawing.Point(186, 20)
        Me.btnDeleteWaterHaul.Size = New System.Drawing.Size(75, 24)
        Me.btnDeleteWaterHaul.Name = "btnDeleteWaterHaul"
        Me.btnDeleteWaterHaul.TabIndex = 1
        Me.btnDeleteWaterHaul.Text = "Delete"
        Me.btnDeleteWaterHaul.UseVisualStyleBackColor = True
        '
        'btnAddWaterHaul
        '
        Me.btnAddWaterHaul.Location = New System.Drawing.Point(8, 20)
        Me.btnAddWaterHaul.Size = New System.Drawing.Size(75, 24)
        Me.btnAddWaterHaul.Name = "btnAddWaterHaul"
        Me.btnAddWaterHaul.TabIndex = 2
        Me.btnAddWaterHaul.Text = "Add"
        Me.btnAddWaterHaul.UseVisualStyleBackColor = True
        '
        'grpWaterHaulsTicket
        '
        Me.grpWaterHaulsTicket.Controls.Add(Me.Label257)
        Me.grpWaterHaulsTicket.Controls.Add(Me.cboWaterTicketType)
        Me.grpWaterHaulsTicket.Controls.Add(Me.Label260)
        Me.grpWaterHaulsTicket.Controls.Add(Me.cboWaterHaulTankNumber)
        Me.grpWaterHaulsTicket.Controls.Add(Me.Label355)
        Me.grpWaterHaulsTicket.Controls.Add(Me.txtTicketNoWaterHaul)
        Me.grpWaterHaulsTicket.Controls.Add(Me.Label356)
        Me.grpWaterHaulsTicket.Controls.Add(Me.m_txtWaterHaulsOpenGaugeFeet)
        Me.grpWaterHaulsTicket.Controls.Add(Me.Label357)
        Me.grpWaterHaulsTicket.Controls.Add(Me.m_txtWaterHaulsOpenGaugeInch)
        Me.grpWaterHaulsTicket.Controls.Add(Me.Label358)
        Me.grpWaterHaulsTicket.Controls.Add(Me.m_txtWaterHaulsCloseGaugeFeet)
        Me.grpWaterHaulsTicket.Controls.Add(Me.Label359)
        Me.grpWaterHaulsTicket.Controls.Add(Me.m_txtWaterHaulsCloseGaugeInch)
        Me.grpWaterHaulsTicket.Controls.Add(Me.Label360)
        Me.grpWaterHaulsTicket.Controls.Add(Me.txtBblsWater)
        Me.grpWaterHaulsTicket.Location = New System.Drawing.Point(873, 6)
        Me.grpWaterHaulsTicket.Size = New System.Drawing.Size(288, 233)
        Me.grpWaterHaulsTicket.Name = "grpWaterHaulsTicket"
        Me.grpWaterHaulsTicket.TabIndex = 1
        Me.grpWaterHaulsTicket.Text = "Ticket"
        '
        'm_txtWaterHaulsOpenGaugeFeet
        '
        Me.m_txtWaterHaulsOpenGaugeFeet.Location = New System.Drawing.Point(120, 99)
        Me.m_txtWaterHaulsOpenGaugeFeet.Size = New System.Drawing.Size(100, 20)
        Me.m_txtWaterHaulsOpenGaugeFeet.Name = "m_txtWaterHaulsOpenGaugeFeet"
        Me.m_txtWaterHaulsOpenGaugeFeet.TabIndex = 1
        '
        'txtBblsWater
        '
        Me.txtBblsWater.Location = New System.Drawing.Point(120, 203)
        Me.txtBblsWater.Size = New System.Drawing.Size(100, 20)
        Me.txtBblsWater.Name = "txtBblsWater"
        Me.txtBblsWater.TabIndex = 2
        Me.txtBblsWater.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWaterHauls, "Bbls", True))
        '
        'm_txtWaterHaulsCloseGaugeInch
        '
        Me.m_txtWaterHaulsCloseGaugeInch.Location = New System.Drawing.Point(120, 177)
        Me.m_txtWaterHaulsCloseGaugeInch.Size = New System.Drawing.Size(100, 20)
        Me.m_txtWaterHaulsCloseGaugeInch.Name = "m_txtWaterHaulsCloseGaugeInch"
        Me.m_txtWaterHaulsCloseGaugeInch.TabIndex = 3
        '
        'm_txtWaterHaulsCloseGaugeFeet
        '
        Me.m_txtWaterHaulsCloseGaugeFeet.Location = New System.Drawing.Point(120, 151)
        Me.m_txtWaterHaulsCloseGaugeFeet.Size = New System.Drawing.Size(100, 20)
        Me.m_txtWaterHaulsCloseGaugeFeet.Name = "m_txtWaterHaulsCloseGaugeFeet"
        Me.m_txtWaterHaulsCloseGaugeFeet.TabIndex = 4
        '
        'm_txtWaterHaulsOpenGaugeInch
        '
        Me.m_txtWaterHaulsOpenGaugeInch.Location = New System.Drawing.Point(120, 125)
        Me.m_txtWaterHaulsOpenGaugeInch.Size = New System.Drawing.Size(100, 20)
        Me.m_txtWaterHaulsOpenGaugeInch.Name = "m_txtWaterHaulsOpenGaugeInch"
        Me.m_txtWaterHaulsOpenGaugeInch.TabIndex = 5
        '
        'Label257
        '
        Me.Label257.Location = New System.Drawing.Point(8, 23)
        Me.Label257.Size = New System.Drawing.Size(108, 17)
        Me.Label257.Name = "Label257"
        Me.Label257.TabIndex = 6
        Me.Label257.Text = "Ticket Type :"
        '
        'Label260
        '
        Me.Label260.Location = New System.Drawing.Point(8, 50)
        Me.Label260.Size = New System.Drawing.Size(108, 17)
        Me.Label260.Name = "Label260"
        Me.Label260.TabIndex = 7
        Me.Label260.Text = "Tank :"
        '
        'txtTicketNoWaterHaul
        '
        Me.txtTicketNoWaterHaul.Location = New System.Drawing.Point(120, 73)
        Me.txtTicketNoWaterHaul.Size = New System.Drawing.Size(100, 20)
        Me.txtTicketNoWaterHaul.Name = "txtTicketNoWaterHaul"
        Me.txtTicketNoWaterHaul.TabIndex = 8
        Me.txtTicketNoWaterHaul.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWaterHauls, "TicketNumber", True))
        '
        'cboWaterTicketType
        '
        Me.cboWaterTicketType.Location = New System.Drawing.Point(120, 20)
        Me.cboWaterTicketType.Size = New System.Drawing.Size(150, 21)
        Me.cboWaterTicketType.Name = "cboWaterTicketType"
        Me.cboWaterTicketType.TabIndex = 9
        Me.cboWaterTicketType.DataSource = Me.m_bsWaterHaulsTicketTypeLookup
        Me.cboWaterTicketType.DisplayMember = "DisplayMember"
        Me.cboWaterTicketType.ValueMember = "LookupCode"
        Me.cboWaterTicketType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWaterTicketType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.m_bsDailyWaterHauls, "TicketType", True))
        '
        'grdWaterHauls
        '
        Me.grdWaterHauls.Location = New System.Drawing.Point(275, 20)
        Me.grdWaterHauls.Size = New System.Drawing.Size(560, 160)
        Me.grdWaterHauls.Name = "grdWaterHauls"
        Me.grdWaterHauls.TabIndex = 3
        Me.grdWaterHauls.AllowUserToAddRows = False
        Me.grdWaterHauls.AllowUserToDeleteRows = False
        Me.grdWaterHauls.AutoGenerateColumns = False
        Me.grdWaterHauls.ReadOnly = True
        Me.grdWaterHauls.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdWaterHauls.MultiSelect = False
        Me.grdWaterHauls.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.lTkNo, Me.lTktType, Me.lTktNo, Me.lOpen, Me.lClose, Me.lBbls, Me.TicketTimeDataGridViewTextBoxColumn1, Me.DateDataGridViewTextBoxColumn1, Me.DispositionCodeDataGridViewTextBoxColumn1, Me.PropertyNumberDataGridViewTextBoxColumn2})
        Me.grdWaterHauls.DataSource = Me.m_bsDailyWaterHauls
        '
        'm_pnlPlunger
        '
        Me.m_pnlPlunger.Controls.Add(Me.grpPlunger)
        Me.m_pnlPlunger.AutoScroll = True
        Me.m_pnlPlunger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_pnlPlunger.Size = New System.Drawing.Size(488, 144)
        Me.m_pnlPlunger.Name = "m_pnlPlunger"
        Me.m_pnlPlunger.TabIndex = 0
        '
        'grpPlunger
        '
        Me.grpPlunger.Controls.Add(Me.Label378)
        Me.grpPlunger.Controls.Add(Me.lblDatePlunger)
        Me.grpPlunger.Controls.Add(Me.Label379)
        Me.grpPlunger.Controls.Add(Me.txtPlungerCount)
        Me.grpPlunger.Controls.Add(Me.Label380)
        Me.grpPlunger.Controls.Add(Me.txtCycleCount)
        Me.grpPlunger.Controls.Add(Me.Label381)
        Me.grpPlunger.Controls.Add(Me.txtAvgTripTime)
        Me.grpPlunger.Controls.Add(Me.Label382)
        Me.grpPlunger.Controls.Add(Me.txtOffTime)
        Me.grpPlunger.Controls.Add(Me.Label383)
        Me.grpPlunger.Controls.Add(Me.txtAfterFlow)
        Me.grpPlunger.Controls.Add(Me.Label384)
        Me.grpPlunger.Controls.Add(Me.txtBeforeTrip)
        Me.grpPlunger.Controls.Add(Me.Label385)
        Me.grpPlunger.Controls.Add(Me.m_txtSalesTime)
        Me.grpPlunger.Location = New System.Drawing.Point(6, 6)
        Me.grpPlunger.Size = New System.Drawing.Size(464, 128)
        Me.grpPlunger.Name = "grpPlunger"
        Me.grpPlunger.TabIndex = 0
        Me.grpPlunger.Text = "Plunger"
        '
        'lblDatePlunger
        '
        Me.lblDatePlunger.Location = New System.Drawing.Point(120, 20)
        Me.lblDatePlunger.Size = New System.Drawing.Size(100, 17)
        Me.lblDatePlunger.Name = "lblDatePlunger"
        Me.lblDatePlunger.TabIndex = 0
        Me.lblDatePlunger.Text = ""
        Me.lblDatePlunger.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDatePlunger.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailyPlunger, "Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        '
        'txtBeforeTrip
        '
        Me.txtBeforeTrip.Location = New System.Drawing.Point(120, 98)
        Me.txtBeforeTrip.Size = New System.Drawing.Size(100, 20)
        Me.txtBeforeTrip.Name = "txtBeforeTrip"
        Me.txtBeforeTrip.TabIndex = 1
        Me.txtBeforeTrip.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyPlunger, "BeforeTrip", True))
        '
        'txtAfterFlow
        '
        Me.txtAfterFlow.Location = New System.Drawing.Point(346, 72)
        Me.txtAfterFlow.Size = New System.Drawing.Size(100, 20)
        Me.txtAfterFlow.Name = "txtAfterFlow"
        Me.txtAfterFlow.TabIndex = 2
        Me.txtAfterFlow.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyPlunger, "AfterFlow", True))
        '
        'm_txtSalesTime
        '
        Me.m_txtSalesTime.Location = New System.Drawing.Point(346, 98)
        Me.m_txtSalesTime.Size = New System.Drawing.Size(100, 20)
        Me.m_txtSalesTime.Name = "m_txtSalesTime"
        Me.m_txtSalesTime.TabIndex = 3
        Me.m_txtSalesTime.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyPlunger, "SalesTime", True))
        '
        'cboEquipGasMeterType
        '
        Me.cboEquipGasMeterType.Location = New System.Drawing.Point(572, 6)
        Me.cboEquipGasMeterType.Size = New System.Drawing.Size(150, 21)
        Me.cboEquipGasMeterType.Name = "cboEquipGasMeterType"
        Me.cboEquipGasMeterType.TabIndex = 16
        Me.cboEquipGasMeterType.DataSource = Me.m_bsGasMeterTypeLookup
        Me.cboEquipGasMeterType.DisplayMember = "LookupCode"
        Me.cboEquipGasMeterType.ValueMember = "LookupCode"
        Me.cboEquipGasMeterType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEquipGasMeterType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.m_bsEquipmentGasMeter, "GasMeterType", True))
        '
        'txtEquipGasMeterDiffRange
        '
        Me.txtEquipGasMeterDiffRange.Location = New System.Drawing.Point(118, 114)
        Me.txtEquipGasMeterDiffRange.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterDiffRange.Name = "txtEquipGasMeterDiffRange"
        Me.txtEquipGasMeterDiffRange.TabIndex = 17
        Me.txtEquipGasMeterDiffRange.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "DiffRange", True))
        '
        'txtEquipGasMeterLPRange
        '
        Me.txtEquipGasMeterLPRange.Location = New System.Drawing.Point(570, 88)
        Me.txtEquipGasMeterLPRange.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterLPRange.Name = "txtEquipGasMeterLPRange"
        Me.txtEquipGasMeterLPRange.TabIndex = 18
        Me.txtEquipGasMeterLPRange.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "LPRange", True))
        '
        'txtEquipGasMeterPatmAdd
        '
        Me.txtEquipGasMeterPatmAdd.Location = New System.Drawing.Point(344, 88)
        Me.txtEquipGasMeterPatmAdd.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterPatmAdd.Name = "txtEquipGasMeterPatmAdd"
        Me.txtEquipGasMeterPatmAdd.TabIndex = 19
        Me.txtEquipGasMeterPatmAdd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "PatmAdd", True))
        '
        'txtEquipGasMeterTempBase
        '
        Me.txtEquipGasMeterTempBase.Location = New System.Drawing.Point(118, 88)
        Me.txtEquipGasMeterTempBase.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterTempBase.Name = "txtEquipGasMeterTempBase"
        Me.txtEquipGasMeterTempBase.TabIndex = 20
        Me.txtEquipGasMeterTempBase.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "TempBase", True))
        '
        'txtEquipGasMeterPresBase
        '
        Me.txtEquipGasMeterPresBase.Location = New System.Drawing.Point(570, 62)
        Me.txtEquipGasMeterPresBase.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterPresBase.Name = "txtEquipGasMeterPresBase"
        Me.txtEquipGasMeterPresBase.TabIndex = 21
        Me.txtEquipGasMeterPresBase.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "PresBase", True))
        '
        'txtEquipGasMeterPlateSize
        '
        Me.txtEquipGasMeterPlateSize.Location = New System.Drawing.Point(118, 62)
        Me.txtEquipGasMeterPlateSize.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterPlateSize.Name = "txtEquipGasMeterPlateSize"
        Me.txtEquipGasMeterPlateSize.TabIndex = 22
        Me.txtEquipGasMeterPlateSize.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "GasPlateSize", True))
        '
        'txtEquipGasMeterTubeDia
        '
        Me.txtEquipGasMeterTubeDia.Location = New System.Drawing.Point(344, 62)
        Me.txtEquipGasMeterTubeDia.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterTubeDia.Name = "txtEquipGasMeterTubeDia"
        Me.txtEquipGasMeterTubeDia.TabIndex = 23
        Me.txtEquipGasMeterTubeDia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "TubeDia", True))
        '
        'txtEquipGasMeterMeterNo
        '
        Me.txtEquipGasMeterMeterNo.Location = New System.Drawing.Point(118, 36)
        Me.txtEquipGasMeterMeterNo.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterMeterNo.Name = "txtEquipGasMeterMeterNo"
        Me.txtEquipGasMeterMeterNo.TabIndex = 24
        Me.txtEquipGasMeterMeterNo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "MeterNo", True))
        '
        'txtEquipGasMeterCoefficient
        '
        Me.txtEquipGasMeterCoefficient.Location = New System.Drawing.Point(344, 36)
        Me.txtEquipGasMeterCoefficient.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterCoefficient.Name = "txtEquipGasMeterCoefficient"
        Me.txtEquipGasMeterCoefficient.TabIndex = 25
        Me.txtEquipGasMeterCoefficient.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "GasCoefficient", True))
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(232, 91)
        Me.LabelControl8.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.TabIndex = 26
        Me.LabelControl8.Text = "Patm Add :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(458, 91)
        Me.LabelControl9.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.TabIndex = 27
        Me.LabelControl9.Text = "LP Range :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(6, 117)
        Me.LabelControl10.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.TabIndex = 28
        Me.LabelControl10.Text = "Diff Range :"
        '
        'lblEquipGasMeterTempBase
        '
        Me.lblEquipGasMeterTempBase.Location = New System.Drawing.Point(6, 91)
        Me.lblEquipGasMeterTempBase.Size = New System.Drawing.Size(108, 17)
        Me.lblEquipGasMeterTempBase.Name = "lblEquipGasMeterTempBase"
        Me.lblEquipGasMeterTempBase.TabIndex = 29
        Me.lblEquipGasMeterTempBase.Text = "Temp Base :"
        '
        'lblEquipGasMeterPresBase
        '
        Me.lblEquipGasMeterPresBase.Location = New System.Drawing.Point(458, 65)
        Me.lblEquipGasMeterPresBase.Size = New System.Drawing.Size(108, 17)
        Me.lblEquipGasMeterPresBase.Name = "lblEquipGasMeterPresBase"
        Me.lblEquipGasMeterPresBase.TabIndex = 30
        Me.lblEquipGasMeterPresBase.Text = "Pres Base :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(232, 65)
        Me.LabelControl7.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.TabIndex = 31
        Me.LabelControl7.Text = "Tube Dia :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(6, 65)
        Me.LabelControl6.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.TabIndex = 32
        Me.LabelControl6.Text = "Plate Size :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(232, 39)
        Me.LabelControl5.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.TabIndex = 33
        Me.LabelControl5.Text = "Coefficient :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(6, 39)
        Me.LabelControl4.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.TabIndex = 34
        Me.LabelControl4.Text = "Meter No :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(736, 9)
        Me.LabelControl3.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.TabIndex = 35
        Me.LabelControl3.Text = "Tap Type :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(460, 9)
        Me.LabelControl2.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.TabIndex = 36
        Me.LabelControl2.Text = "Meter Type :"
        '
        'pnlEquipTanks
        '
        Me.pnlEquipTanks.Controls.Add(Me.grpEquipTanks)
        Me.pnlEquipTanks.AutoScroll = True
        Me.pnlEquipTanks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlEquipTanks.Size = New System.Drawing.Size(1204, 206)
        Me.pnlEquipTanks.Name = "pnlEquipTanks"
        Me.pnlEquipTanks.TabIndex = 0
        '
        'grdEquipTanks
        '
        Me.grdEquipTanks.Location = New System.Drawing.Point(10, 52)
        Me.grdEquipTanks.Size = New System.Drawing.Size(700, 160)
        Me.grdEquipTanks.Name = "grdEquipTanks"
        Me.grdEquipTanks.TabIndex = 0
        Me.grdEquipTanks.AllowUserToAddRows = False
        Me.grdEquipTanks.AllowUserToDeleteRows = False
        Me.grdEquipTanks.AutoGenerateColumns = False
        Me.grdEquipTanks.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TankNumber, Me.[Type], Me.CalcMethod, Me.Width2, Me.Height2, Me.BarrelsPerInch, Me.Description, Me.Use, Me.PurchaseNumber, Me.CalcVolume, Me.TankStrap})
        Me.grdEquipTanks.DataSource = Me.m_bsEquipmentTank
        Me.grdEquipTanks.Size = New System.Drawing.Size(1066, 300)
        '
        'pnlEquipOther
        '
        Me.pnlEquipOther.Controls.Add(Me.Label500)
        Me.pnlEquipOther.Controls.Add(Me.cboEquipmentOtherDate)
        Me.pnlEquipOther.Controls.Add(Me.btnAddEquipOther)
        Me.pnlEquipOther.Controls.Add(Me.btnSaveEquipOther)
        Me.pnlEquipOther.Controls.Add(Me.btnDeleteEquipOther)
        Me.pnlEquipOther.Controls.Add(Me.grpEquipOther)
        Me.pnlEquipOther.AutoScroll = True
        Me.pnlEquipOther.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlEquipOther.Size = New System.Drawing.Size(1015, 198)
        Me.pnlEquipOther.Name = "pnlEquipOther"
        Me.pnlEquipOther.TabIndex = 0
        '
        'm_pnlReports
        '
        Me.m_pnlReports.Controls.Add(Me.grpReports)
        Me.m_pnlReports.AutoScroll = True
        Me.m_pnlReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_pnlReports.Size = New System.Drawing.Size(414, 589)
        Me.m_pnlReports.Name = "m_pnlReports"
        Me.m_pnlReports.TabIndex = 0
        '
        'grpReports
        '
        Me.grpReports.Controls.Add(Me.lblReportType)
        Me.grpReports.Controls.Add(Me.cboReportType)
        Me.grpReports.Controls.Add(Me.GroupBox45)
        Me.grpReports.Controls.Add(Me.lblReportBy)
        Me.grpReports.Controls.Add(Me.cboReportBy)
        Me.grpReports.Controls.Add(Me.lblReportByList)
        Me.grpReports.Controls.Add(Me.cboReportByList)
        Me.grpReports.Controls.Add(Me.grpReportLeases)
        Me.grpReports.Controls.Add(Me.chkReportAdvancedLeaseSelection)
        Me.grpReports.Controls.Add(Me.btnSaveGroup)
        Me.grpReports.Controls.Add(Me.btnDeleteGroup)
        Me.grpReports.Controls.Add(Me.btnRunReport)
        Me.grpReports.Location = New System.Drawing.Point(6, 6)
        Me.grpReports.Size = New System.Drawing.Size(400, 575)
        Me.grpReports.Name = "grpReports"
        Me.grpReports.TabIndex = 0
        Me.grpReports.Text = "Reports"
        '
        'cboReportType
        '
        Me.cboReportType.Location = New System.Drawing.Point(110, 20)
        Me.cboReportType.Size = New System.Drawing.Size(266, 21)
        Me.cboReportType.Name = "cboReportType"
        Me.cboReportType.TabIndex = 0
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.m_lblReportBeginDate)
        Me.GroupBox45.Controls.Add(Me.dtpReportBeginDate)
        Me.GroupBox45.Controls.Add(Me.m_lblReportEndDate)
        Me.GroupBox45.Controls.Add(Me.dtpReportEndDate)
        Me.GroupBox45.Controls.Add(Me.m_lblReportMonth)
        Me.GroupBox45.Controls.Add(Me.dtpReportMonth)
        Me.GroupBox45.Location = New System.Drawing.Point(24, 45)
        Me.GroupBox45.Size = New System.Drawing.Size(352, 50)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.TabIndex = 1
        Me.GroupBox45.Text = "Dates"
        '
        'dtpReportMonth
        '
        Me.dtpReportMonth.Location = New System.Drawing.Point(78, 19)
        Me.dtpReportMonth.Size = New System.Drawing.Size(95, 20)
        Me.dtpReportMonth.Name = "dtpReportMonth"
        Me.dtpReportMonth.TabIndex = 0
        Me.dtpReportMonth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReportMonth.CustomFormat = "MM/dd/yy"
        Me.dtpReportMonth.Visible = False
        '
        'dtpReportEndDate
        '
        Me.dtpReportEndDate.Location = New System.Drawing.Point(245, 19)
        Me.dtpReportEndDate.Size = New System.Drawing.Size(95, 20)
        Me.dtpReportEndDate.Name = "dtpReportEndDate"
        Me.dtpReportEndDate.TabIndex = 1
        Me.dtpReportEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReportEndDate.CustomFormat = "MM/dd/yy"
        '
        'dtpReportBeginDate
        '
        Me.dtpReportBeginDate.Location = New System.Drawing.Point(78, 19)
        Me.dtpReportBeginDate.Size = New System.Drawing.Size(95, 20)
        Me.dtpReportBeginDate.Name = "dtpReportBeginDate"
        Me.dtpReportBeginDate.TabIndex = 2
        Me.dtpReportBeginDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReportBeginDate.CustomFormat = "MM/dd/yy"
        '
        'm_lblReportMonth
        '
        Me.m_lblReportMonth.Location = New System.Drawing.Point(6, 22)
        Me.m_lblReportMonth.Size = New System.Drawing.Size(70, 17)
        Me.m_lblReportMonth.Name = "m_lblReportMonth"
        Me.m_lblReportMonth.TabIndex = 3
        Me.m_lblReportMonth.Text = "Month :"
        Me.m_lblReportMonth.Visible = False
        '
        'm_lblReportEndDate
        '
        Me.m_lblReportEndDate.Location = New System.Drawing.Point(180, 22)
        Me.m_lblReportEndDate.Size = New System.Drawing.Size(62, 17)
        Me.m_lblReportEndDate.Name = "m_lblReportEndDate"
        Me.m_lblReportEndDate.TabIndex = 4
        Me.m_lblReportEndDate.Text = "End Date :"
        '
        'm_lblReportBeginDate
        '
        Me.m_lblReportBeginDate.Location = New System.Drawing.Point(6, 22)
        Me.m_lblReportBeginDate.Size = New System.Drawing.Size(70, 17)
        Me.m_lblReportBeginDate.Name = "m_lblReportBeginDate"
        Me.m_lblReportBeginDate.TabIndex = 5
        Me.m_lblReportBeginDate.Text = "Begin Date :"
        '
        'grpReportLeases
        '
        Me.grpReportLeases.Controls.Add(Me.m_lstReportLeases)
        Me.grpReportLeases.Location = New System.Drawing.Point(24, 151)
        Me.grpReportLeases.Size = New System.Drawing.Size(352, 247)
        Me.grpReportLeases.Name = "grpReportLeases"
        Me.grpReportLeases.TabIndex = 2
        Me.grpReportLeases.Text = "Leases"
        '
        'TankNumber
        '
        Me.TankNumber.Name = "TankNumber"
        Me.TankNumber.DataPropertyName = "TankNo"
        Me.TankNumber.HeaderText = "Tank"
        Me.TankNumber.Name = "TankNumber"
        Me.TankNumber.ReadOnly = True
        '
        'm_txtDailyTankFtTop1
        '
        Me.m_txtDailyTankFtTop1.Location = New System.Drawing.Point(94, 37)
        Me.m_txtDailyTankFtTop1.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtTop1.Name = "m_txtDailyTankFtTop1"
        Me.m_txtDailyTankFtTop1.TabIndex = 0
        '
        'm_txtDailyTankInchTop1
        '
        Me.m_txtDailyTankInchTop1.Location = New System.Drawing.Point(136, 37)
        Me.m_txtDailyTankInchTop1.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchTop1.Name = "m_txtDailyTankInchTop1"
        Me.m_txtDailyTankInchTop1.TabIndex = 1
        '
        'm_txtDailyTankFtBottom1
        '
        Me.m_txtDailyTankFtBottom1.Location = New System.Drawing.Point(94, 60)
        Me.m_txtDailyTankFtBottom1.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtBottom1.Name = "m_txtDailyTankFtBottom1"
        Me.m_txtDailyTankFtBottom1.TabIndex = 2
        '
        'm_txtDailyTankInchBottom1
        '
        Me.m_txtDailyTankInchBottom1.Location = New System.Drawing.Point(136, 60)
        Me.m_txtDailyTankInchBottom1.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchBottom1.Name = "m_txtDailyTankInchBottom1"
        Me.m_txtDailyTankInchBottom1.TabIndex = 3
        '
        'm_txtDailyTankFtTop2
        '
        Me.m_txtDailyTankFtTop2.Location = New System.Drawing.Point(94, 37)
        Me.m_txtDailyTankFtTop2.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtTop2.Name = "m_txtDailyTankFtTop2"
        Me.m_txtDailyTankFtTop2.TabIndex = 0
        '
        'm_txtDailyTankInchTop2
        '
        Me.m_txtDailyTankInchTop2.Location = New System.Drawing.Point(136, 37)
        Me.m_txtDailyTankInchTop2.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchTop2.Name = "m_txtDailyTankInchTop2"
        Me.m_txtDailyTankInchTop2.TabIndex = 1
        '
        'm_txtDailyTankFtBottom2
        '
        Me.m_txtDailyTankFtBottom2.Location = New System.Drawing.Point(94, 60)
        Me.m_txtDailyTankFtBottom2.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtBottom2.Name = "m_txtDailyTankFtBottom2"
        Me.m_txtDailyTankFtBottom2.TabIndex = 2
        '
        'm_txtDailyTankInchBottom2
        '
        Me.m_txtDailyTankInchBottom2.Location = New System.Drawing.Point(136, 60)
        Me.m_txtDailyTankInchBottom2.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchBottom2.Name = "m_txtDailyTankInchBottom2"
        Me.m_txtDailyTankInchBottom2.TabIndex = 3
        '
        'm_txtDailyTankInchTop3
        '
        Me.m_txtDailyTankInchTop3.Location = New System.Drawing.Point(136, 37)
        Me.m_txtDailyTankInchTop3.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchTop3.Name = "m_txtDailyTankInchTop3"
        Me.m_txtDailyTankInchTop3.TabIndex = 0
        '
        'm_txtDailyTankFtTop3
        '
        Me.m_txtDailyTankFtTop3.Location = New System.Drawing.Point(94, 37)
        Me.m_txtDailyTankFtTop3.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtTop3.Name = "m_txtDailyTankFtTop3"
        Me.m_txtDailyTankFtTop3.TabIndex = 1
        '
        'm_txtDailyTankInchBottom3
        '
        Me.m_txtDailyTankInchBottom3.Location = New System.Drawing.Point(136, 60)
        Me.m_txtDailyTankInchBottom3.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchBottom3.Name = "m_txtDailyTankInchBottom3"
        Me.m_txtDailyTankInchBottom3.TabIndex = 2
        '
        'm_txtDailyTankFtBottom3
        '
        Me.m_txtDailyTankFtBottom3.Location = New System.Drawing.Point(94, 60)
        Me.m_txtDailyTankFtBottom3.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtBottom3.Name = "m_txtDailyTankFtBottom3"
        Me.m_txtDailyTankFtBottom3.TabIndex = 3
        '
        'm_txtDailyTankInchTop4
        '
        Me.m_txtDailyTankInchTop4.Location = New System.Drawing.Point(136, 37)
        Me.m_txtDailyTankInchTop4.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchTop4.Name = "m_txtDailyTankInchTop4"
        Me.m_txtDailyTankInchTop4.TabIndex = 0
        '
        'm_txtDailyTankFtTop4
        '
        Me.m_txtDailyTankFtTop4.Location = New System.Drawing.Point(94, 37)
        Me.m_txtDailyTankFtTop4.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtTop4.Name = "m_txtDailyTankFtTop4"
        Me.m_txtDailyTankFtTop4.TabIndex = 1
        '
        'm_txtDailyTankInchBottom4
        '
        Me.m_txtDailyTankInchBottom4.Location = New System.Drawing.Point(136, 60)
        Me.m_txtDailyTankInchBottom4.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchBottom4.Name = "m_txtDailyTankInchBottom4"
        Me.m_txtDailyTankInchBottom4.TabIndex = 2
        '
        'm_txtDailyTankFtBottom4
        '
        Me.m_txtDailyTankFtBottom4.Location = New System.Drawing.Point(94, 60)
        Me.m_txtDailyTankFtBottom4.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtBottom4.Name = "m_txtDailyTankFtBottom4"
        Me.m_txtDailyTankFtBottom4.TabIndex = 3
        '
        'm_txtDailyTankInchTop5
        '
        Me.m_txtDailyTankInchTop5.Location = New System.Drawing.Point(136, 37)
        Me.m_txtDailyTankInchTop5.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchTop5.Name = "m_txtDailyTankInchTop5"
        Me.m_txtDailyTankInchTop5.TabIndex = 0
        '
        'm_txtDailyTankFtTop5
        '
        Me.m_txtDailyTankFtTop5.Location = New System.Drawing.Point(94, 37)
        Me.m_txtDailyTankFtTop5.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtTop5.Name = "m_txtDailyTankFtTop5"
        Me.m_txtDailyTankFtTop5.TabIndex = 1
        '
        'm_txtDailyTankInchBottom5
        '
        Me.m_txtDailyTankInchBottom5.Location = New System.Drawing.Point(136, 60)
        Me.m_txtDailyTankInchBottom5.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchBottom5.Name = "m_txtDailyTankInchBottom5"
        Me.m_txtDailyTankInchBottom5.TabIndex = 2
        '
        'm_txtDailyTankFtBottom5
        '
        Me.m_txtDailyTankFtBottom5.Location = New System.Drawing.Point(94, 60)
        Me.m_txtDailyTankFtBottom5.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtBottom5.Name = "m_txtDailyTankFtBottom5"
        Me.m_txtDailyTankFtBottom5.TabIndex = 3
        '
        'm_txtDailyTankInchTop6
        '
        Me.m_txtDailyTankInchTop6.Location = New System.Drawing.Point(136, 37)
        Me.m_txtDailyTankInchTop6.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchTop6.Name = "m_txtDailyTankInchTop6"
        Me.m_txtDailyTankInchTop6.TabIndex = 0
        '
        'm_txtDailyTankFtTop6
        '
        Me.m_txtDailyTankFtTop6.Location = New System.Drawing.Point(94, 37)
        Me.m_txtDailyTankFtTop6.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtTop6.Name = "m_txtDailyTankFtTop6"
        Me.m_txtDailyTankFtTop6.TabIndex = 1
        '
        'm_txtDailyTankInchBottom6
        '
        Me.m_txtDailyTankInchBottom6.Location = New System.Drawing.Point(136, 60)
        Me.m_txtDailyTankInchBottom6.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchBottom6.Name = "m_txtDailyTankInchBottom6"
        Me.m_txtDailyTankInchBottom6.TabIndex = 2
        '
        'm_txtDailyTankFtBottom6
        '
        Me.m_txtDailyTankFtBottom6.Location = New System.Drawing.Point(94, 60)
        Me.m_txtDailyTankFtBottom6.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtBottom6.Name = "m_txtDailyTankFtBottom6"
        Me.m_txtDailyTankFtBottom6.TabIndex = 3
        '
        'm_txtDailyTankInchTop7
        '
        Me.m_txtDailyTankInchTop7.Location = New System.Drawing.Point(136, 37)
        Me.m_txtDailyTankInchTop7.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchTop7.Name = "m_txtDailyTankInchTop7"
        Me.m_txtDailyTankInchTop7.TabIndex = 0
        '
        'm_txtDailyTankFtTop7
        '
        Me.m_txtDailyTankFtTop7.Location = New System.Drawing.Point(94, 37)
        Me.m_txtDailyTankFtTop7.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtTop7.Name = "m_txtDailyTankFtTop7"
        Me.m_txtDailyTankFtTop7.TabIndex = 1
        '
        'm_txtDailyTankInchBottom7
        '
        Me.m_txtDailyTankInchBottom7.Location = New System.Drawing.Point(136, 60)
        Me.m_txtDailyTankInchBottom7.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchBottom7.Name = "m_txtDailyTankInchBottom7"
        Me.m_txtDailyTankInchBottom7.TabIndex = 2
        '
        'm_txtDailyTankFtBottom7
        '
        Me.m_txtDailyTankFtBottom7.Location = New System.Drawing.Point(94, 60)
        Me.m_txtDailyTankFtBottom7.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtBottom7.Name = "m_txtDailyTankFtBottom7"
        Me.m_txtDailyTankFtBottom7.TabIndex = 3
        '
        'm_txtDailyTankInchBottom10
        '
        Me.m_txtDailyTankInchBottom10.Location = New System.Drawing.Point(136, 60)
        Me.m_txtDailyTankInchBottom10.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchBottom10.Name = "m_txtDailyTankInchBottom10"
        Me.m_txtDailyTankInchBottom10.TabIndex = 3
        '
        'm_txtDailyTankInchTop11
        '
        Me.m_txtDailyTankInchTop11.Location = New System.Drawing.Point(136, 37)
        Me.m_txtDailyTankInchTop11.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchTop11.Name = "m_txtDailyTankInchTop11"
        Me.m_txtDailyTankInchTop11.TabIndex = 0
        '
        'm_txtDailyTankFtTop11
        '
        Me.m_txtDailyTankFtTop11.Location = New System.Drawing.Point(94, 37)
        Me.m_txtDailyTankFtTop11.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtTop11.Name = "m_txtDailyTankFtTop11"
        Me.m_txtDailyTankFtTop11.TabIndex = 1
        '
        'm_txtDailyTankInchBottom11
        '
        Me.m_txtDailyTankInchBottom11.Location = New System.Drawing.Point(136, 60)
        Me.m_txtDailyTankInchBottom11.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchBottom11.Name = "m_txtDailyTankInchBottom11"
        Me.m_txtDailyTankInchBottom11.TabIndex = 2
        '
        'm_txtDailyTankFtBottom11
        '
        Me.m_txtDailyTankFtBottom11.Location = New System.Drawing.Point(94, 60)
        Me.m_txtDailyTankFtBottom11.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtBottom11.Name = "m_txtDailyTankFtBottom11"
        Me.m_txtDailyTankFtBottom11.TabIndex = 3
        '
        'm_txtDailyTankInchTop12
        '
        Me.m_txtDailyTankInchTop12.Location = New System.Drawing.Point(136, 37)
        Me.m_txtDailyTankInchTop12.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchTop12.Name = "m_txtDailyTankInchTop12"
        Me.m_txtDailyTankInchTop12.TabIndex = 0
        '
        'm_txtDailyTankFtTop12
        '
        Me.m_txtDailyTankFtTop12.Location = New System.Drawing.Point(94, 37)
        Me.m_txtDailyTankFtTop12.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtTop12.Name = "m_txtDailyTankFtTop12"
        Me.m_txtDailyTankFtTop12.TabIndex = 1
        '
        'm_txtDailyTankInchBottom12
        '
        Me.m_txtDailyTankInchBottom12.Location = New System.Drawing.Point(136, 60)
        Me.m_txtDailyTankInchBottom12.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankInchBottom12.Name = "m_txtDailyTankInchBottom12"
        Me.m_txtDailyTankInchBottom12.TabIndex = 2
        '
        'm_txtDailyTankFtBottom12
        '
        Me.m_txtDailyTankFtBottom12.Location = New System.Drawing.Point(94, 60)
        Me.m_txtDailyTankFtBottom12.Size = New System.Drawing.Size(40, 20)
        Me.m_txtDailyTankFtBottom12.Name = "m_txtDailyTankFtBottom12"
        Me.m_txtDailyTankFtBottom12.TabIndex = 3
        '
        'm_lstReportLeases
        '
        Me.m_lstReportLeases.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_lstReportLeases.Size = New System.Drawing.Size(300, 200)
        Me.m_lstReportLeases.Name = "m_lstReportLeases"
        Me.m_lstReportLeases.TabIndex = 0
        Me.m_lstReportLeases.CheckOnClick = True
        '
        'btnRunReport
        '
        Me.btnRunReport.Location = New System.Drawing.Point(142, 538)
        Me.btnRunReport.Size = New System.Drawing.Size(110, 26)
        Me.btnRunReport.Name = "btnRunReport"
        Me.btnRunReport.TabIndex = 3
        Me.btnRunReport.Text = "Run Report"
        Me.btnRunReport.UseVisualStyleBackColor = True
        '
        'lblReportType
        '
        Me.lblReportType.Location = New System.Drawing.Point(24, 23)
        Me.lblReportType.Size = New System.Drawing.Size(80, 17)
        Me.lblReportType.Name = "lblReportType"
        Me.lblReportType.TabIndex = 4
        Me.lblReportType.Text = "Report :"
        '
        'm_pnlGeneralNotes
        '
        Me.m_pnlGeneralNotes.Controls.Add(Me.grpRouteNotes)
        Me.m_pnlGeneralNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_pnlGeneralNotes.Size = New System.Drawing.Size(600, 400)
        Me.m_pnlGeneralNotes.Name = "m_pnlGeneralNotes"
        Me.m_pnlGeneralNotes.TabIndex = 0
        '
        'grpRouteNotes
        '
        Me.grpRouteNotes.Controls.Add(Me.txtGeneralNotes)
        Me.grpRouteNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpRouteNotes.Size = New System.Drawing.Size(600, 400)
        Me.grpRouteNotes.Name = "grpRouteNotes"
        Me.grpRouteNotes.TabIndex = 0
        Me.grpRouteNotes.Text = "Route Notes"
        '
        'txtGeneralNotes
        '
        Me.txtGeneralNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtGeneralNotes.Size = New System.Drawing.Size(300, 60)
        Me.txtGeneralNotes.Name = "txtGeneralNotes"
        Me.txtGeneralNotes.TabIndex = 0
        Me.txtGeneralNotes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "PumperNotes", True))
        '
        'm_pnlOptionsPumper
        '
        Me.m_pnlOptionsPumper.Controls.Add(Me.GroupBox44)
        Me.m_pnlOptionsPumper.AutoScroll = True
        Me.m_pnlOptionsPumper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_pnlOptionsPumper.Size = New System.Drawing.Size(488, 196)
        Me.m_pnlOptionsPumper.Name = "m_pnlOptionsPumper"
        Me.m_pnlOptionsPumper.TabIndex = 0
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.LabelControl13)
        Me.GroupBox44.Controls.Add(Me.txtPumperPumper)
        Me.GroupBox44.Controls.Add(Me.LabelControl14)
        Me.GroupBox44.Controls.Add(Me.txtPumperCompany)
        Me.GroupBox44.Controls.Add(Me.LabelControl15)
        Me.GroupBox44.Controls.Add(Me.txtPumperAddress1)
        Me.GroupBox44.Controls.Add(Me.LabelControl16)
        Me.GroupBox44.Controls.Add(Me.txtPumperAddress2)
        Me.GroupBox44.Controls.Add(Me.LabelControl17)
        Me.GroupBox44.Controls.Add(Me.txtPumperCity)
        Me.GroupBox44.Controls.Add(Me.LabelControl18)
        Me.GroupBox44.Controls.Add(Me.txtPumperState)
        Me.GroupBox44.Controls.Add(Me.LabelControl19)
        Me.GroupBox44.Controls.Add(Me.txtPumperZip)
        Me.GroupBox44.Controls.Add(Me.LabelControl21)
        Me.GroupBox44.Controls.Add(Me.txtPumperWork)
        Me.GroupBox44.Controls.Add(Me.LabelControl22)
        Me.GroupBox44.Controls.Add(Me.txtPumperHome)
        Me.GroupBox44.Controls.Add(Me.LabelControl23)
        Me.GroupBox44.Controls.Add(Me.txtPumperFax)
        Me.GroupBox44.Controls.Add(Me.LabelControl24)
        Me.GroupBox44.Controls.Add(Me.txtPumperMobile)
        Me.GroupBox44.Controls.Add(Me.LabelControl36)
        Me.GroupBox44.Controls.Add(Me.TextEdit70)
        Me.GroupBox44.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox44.Size = New System.Drawing.Size(464, 180)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.TabIndex = 0
        Me.GroupBox44.Text = "Pumper"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(8, 23)
        Me.LabelControl13.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.TabIndex = 0
        Me.LabelControl13.Text = "Pumper :"
        '
        'TextEdit70
        '
        Me.TextEdit70.Location = New System.Drawing.Point(346, 150)
        Me.TextEdit70.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit70.Name = "TextEdit70"
        Me.TextEdit70.TabIndex = 1
        Me.TextEdit70.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "Email", True))
        '
        'LabelControl36
        '
        Me.LabelControl36.Location = New System.Drawing.Point(234, 153)
        Me.LabelControl36.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.TabIndex = 2
        Me.LabelControl36.Text = "Email :"
        '
        'txtPumperMobile
        '
        Me.txtPumperMobile.Location = New System.Drawing.Point(120, 150)
        Me.txtPumperMobile.Size = New System.Drawing.Size(100, 20)
        Me.txtPumperMobile.Name = "txtPumperMobile"
        Me.txtPumperMobile.TabIndex = 3
        Me.txtPumperMobile.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "MobilePhone", True))
        '
        'txtPumperFax
        '
        Me.txtPumperFax.Location = New System.Drawing.Point(346, 124)
        Me.txtPumperFax.Size = New System.Drawing.Size(100, 20)
        Me.txtPumperFax.Name = "txtPumperFax"
        Me.txtPumperFax.TabIndex = 4
        Me.txtPumperFax.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "Fax", True))
        '
        'txtPumperHome
        '
        Me.txtPumperHome.Location = New System.Drawing.Point(120, 124)
        Me.txtPumperHome.Size = New System.Drawing.Size(100, 20)
        Me.txtPumperHome.Name = "txtPumperHome"
        Me.txtPumperHome.TabIndex = 5
        Me.txtPumperHome.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "HomePhone", True))
        '
        'txtPumperWork
        '
        Me.txtPumperWork.Location = New System.Drawing.Point(346, 98)
        Me.txtPumperWork.Size = New System.Drawing.Size(100, 20)
        Me.txtPumperWork.Name = "txtPumperWork"
        Me.txtPumperWork.TabIndex = 6
        Me.txtPumperWork.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "WorkPhone", True))
        '
        'txtPumperZip
        '
        Me.txtPumperZip.Location = New System.Drawing.Point(120, 98)
        Me.txtPumperZip.Size = New System.Drawing.Size(100, 20)
        Me.txtPumperZip.Name = "txtPumperZip"
        Me.txtPumperZip.TabIndex = 7
        Me.txtPumperZip.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "Zip", True))
        '
        'txtPumperState
        '
        Me.txtPumperState.Location = New System.Drawing.Point(346, 72)
        Me.txtPumperState.Size = New System.Drawing.Size(100, 20)
        Me.txtPumperState.Name = "txtPumperState"
        Me.txtPumperState.TabIndex = 8
        Me.txtPumperState.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "State", True))
        '
        'txtPumperCity
        '
        Me.txtPumperCity.Location = New System.Drawing.Point(120, 72)
        Me.txtPumperCity.Size = New System.Drawing.Size(100, 20)
        Me.txtPumperCity.Name = "txtPumperCity"
        Me.txtPumperCity.TabIndex = 9
        Me.txtPumperCity.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "City", True))
        '
        'txtPumperAddress2
        '
        Me.txtPumperAddress2.Location = New System.Drawing.Point(346, 46)
        Me.txtPumperAddress2.Size = New System.Drawing.Size(100, 20)
        Me.txtPumperAddress2.Name = "txtPumperAddress2"
        Me.txtPumperAddress2.TabIndex = 10
        Me.txtPumperAddress2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "Address2", True))
        '
        'txtPumperAddress1
        '
        Me.txtPumperAddress1.Location = New System.Drawing.Point(120, 46)
        Me.txtPumperAddress1.Size = New System.Drawing.Size(100, 20)
        Me.txtPumperAddress1.Name = "txtPumperAddress1"
        Me.txtPumperAddress1.TabIndex = 11
        Me.txtPumperAddress1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "Address1", True))
        '
        'txtPumperCompany
        '
        Me.txtPumperCompany.Location = New System.Drawing.Point(346, 20)
        Me.txtPumperCompany.Size = New System.Drawing.Size(100, 20)
        Me.txtPumperCompany.Name = "txtPumperCompany"
        Me.txtPumperCompany.TabIndex = 12
        Me.txtPumperCompany.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "Company", True))
        '
        'txtPumperPumper
        '
        Me.txtPumperPumper.Location = New System.Drawing.Point(120, 20)
        Me.txtPumperPumper.Size = New System.Drawing.Size(100, 20)
        Me.txtPumperPumper.Name = "txtPumperPumper"
        Me.txtPumperPumper.TabIndex = 13
        Me.txtPumperPumper.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsPumper, "PumperName", True))
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(234, 101)
        Me.LabelControl21.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.TabIndex = 14
        Me.LabelControl21.Text = "Work Phone :"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(8, 127)
        Me.LabelControl22.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.TabIndex = 15
        Me.LabelControl22.Text = "Home Phone :"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(234, 127)
        Me.LabelControl23.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.TabIndex = 16
        Me.LabelControl23.Text = "Fax :"
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(8, 153)
        Me.LabelControl24.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.TabIndex = 17
        Me.LabelControl24.Text = "Mobile :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(8, 101)
        Me.LabelControl19.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.TabIndex = 18
        Me.LabelControl19.Text = "Zip :"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(234, 75)
        Me.LabelControl18.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.TabIndex = 19
        Me.LabelControl18.Text = "State :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(8, 75)
        Me.LabelControl17.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.TabIndex = 20
        Me.LabelControl17.Text = "City :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(234, 49)
        Me.LabelControl16.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.TabIndex = 21
        Me.LabelControl16.Text = "Address 2 :"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(8, 49)
        Me.LabelControl15.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.TabIndex = 22
        Me.LabelControl15.Text = "Address 1 :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(234, 23)
        Me.LabelControl14.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.TabIndex = 23
        Me.LabelControl14.Text = "Company :"
        '
        'm_pnlCompany
        '
        Me.m_pnlCompany.Controls.Add(Me.GroupBox3)
        Me.m_pnlCompany.Controls.Add(Me.GroupBox4)
        Me.m_pnlCompany.AutoScroll = True
        Me.m_pnlCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_pnlCompany.Size = New System.Drawing.Size(1013, 294)
        Me.m_pnlCompany.Name = "m_pnlCompany"
        Me.m_pnlCompany.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.txtCompanyName)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.txtAddress1)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.txtAddress2)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.txtCity)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.TextEdit38)
        Me.GroupBox3.Controls.Add(Me.Label501)
        Me.GroupBox3.Controls.Add(Me.txtZipCode)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Size = New System.Drawing.Size(464, 102)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.Text = "Company"
        '
        'TextEdit38
        '
        Me.TextEdit38.Location = New System.Drawing.Point(120, 72)
        Me.TextEdit38.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit38.Name = "TextEdit38"
        Me.TextEdit38.TabIndex = 0
        Me.TextEdit38.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsCompany, "State", True))
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(346, 46)
        Me.txtCity.Size = New System.Drawing.Size(100, 20)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.TabIndex = 1
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsCompany, "City", True))
        '
        'txtZipCode
        '
        Me.txtZipCode.Location = New System.Drawing.Point(346, 72)
        Me.txtZipCode.Size = New System.Drawing.Size(100, 20)
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.TabIndex = 2
        Me.txtZipCode.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsCompany, "ZipCode", True))
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(120, 46)
        Me.txtAddress2.Size = New System.Drawing.Size(100, 20)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.TabIndex = 3
        Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsCompany, "Address2", True))
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(346, 20)
        Me.txtAddress1.Size = New System.Drawing.Size(100, 20)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.TabIndex = 4
        Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsCompany, "Address1", True))
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Location = New System.Drawing.Point(120, 20)
        Me.txtCompanyName.Size = New System.Drawing.Size(100, 20)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.TabIndex = 5
        Me.txtCompanyName.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsCompany, "CompanyName", True))
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 23)
        Me.Label24.Size = New System.Drawing.Size(108, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "Company Name :"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(234, 23)
        Me.Label25.Size = New System.Drawing.Size(108, 17)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Address 1 :"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 49)
        Me.Label26.Size = New System.Drawing.Size(108, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "Address 2 :"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(234, 49)
        Me.Label27.Size = New System.Drawing.Size(108, 17)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "City :"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 75)
        Me.Label28.Size = New System.Drawing.Size(108, 17)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "State :"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.m_bnContacts)
        Me.GroupBox4.Controls.Add(Me.Button18)
        Me.GroupBox4.Controls.Add(Me.Button19)
        Me.GroupBox4.Controls.Add(Me.Button20)
        Me.GroupBox4.Controls.Add(Me.Panel32)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 114)
        Me.GroupBox4.Size = New System.Drawing.Size(989, 170)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.Text = "Contacts"
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.Label29)
        Me.Panel32.Controls.Add(Me.TextEdit68)
        Me.Panel32.Controls.Add(Me.Label30)
        Me.Panel32.Controls.Add(Me.txtContactAddress)
        Me.Panel32.Controls.Add(Me.Label31)
        Me.Panel32.Controls.Add(Me.txtContactCity)
        Me.Panel32.Controls.Add(Me.Label32)
        Me.Panel32.Controls.Add(Me.TextEdit72)
        Me.Panel32.Controls.Add(Me.Label33)
        Me.Panel32.Controls.Add(Me.txtContactZipCode)
        Me.Panel32.Controls.Add(Me.Label34)
        Me.Panel32.Controls.Add(Me.txtWorkPhone)
        Me.Panel32.Controls.Add(Me.Label35)
        Me.Panel32.Controls.Add(Me.txtHomePhone)
        Me.Panel32.Controls.Add(Me.Label36)
        Me.Panel32.Controls.Add(Me.txtFaxNumber)
        Me.Panel32.Controls.Add(Me.Label37)
        Me.Panel32.Controls.Add(Me.txtContactMobileNumber)
        Me.Panel32.Location = New System.Drawing.Point(509, 20)
        Me.Panel32.Size = New System.Drawing.Size(462, 140)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.TabIndex = 0
        '
        'TextEdit68
        '
        Me.TextEdit68.Location = New System.Drawing.Point(118, 6)
        Me.TextEdit68.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit68.Name = "TextEdit68"
        Me.TextEdit68.TabIndex = 0
        Me.TextEdit68.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsContact, "ContactName", True))
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(232, 61)
        Me.Label34.Size = New System.Drawing.Size(108, 17)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Work Phone :"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(6, 61)
        Me.Label33.Size = New System.Drawing.Size(108, 17)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "Zip :"
        '
        'TextEdit72
        '
        Me.TextEdit72.Location = New System.Drawing.Point(344, 32)
        Me.TextEdit72.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit72.Name = "TextEdit72"
        Me.TextEdit72.TabIndex = 3
        Me.TextEdit72.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsContact, "State", True))
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(232, 35)
        Me.Label32.Size = New System.Drawing.Size(108, 17)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "State :"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(6, 9)
        Me.Label29.Size = New System.Drawing.Size(108, 17)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Name :"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(232, 9)
        Me.Label30.Size = New System.Drawing.Size(108, 17)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Address :"
        '
        'txtContactMobileNumber
        '
        Me.txtContactMobileNumber.Location = New System.Drawing.Point(118, 110)
        Me.txtContactMobileNumber.Size = New System.Drawing.Size(100, 20)
        Me.txtContactMobileNumber.Name = "txtContactMobileNumber"
        Me.txtContactMobileNumber.TabIndex = 7
        Me.txtContactMobileNumber.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsContact, "MobileNumber", True))
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(6, 35)
        Me.Label31.Size = New System.Drawing.Size(108, 17)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 8
        Me.Label31.Text = "City :"
        '
        'txtContactZipCode
        '
        Me.txtContactZipCode.Location = New System.Drawing.Point(118, 58)
        Me.txtContactZipCode.Size = New System.Drawing.Size(100, 20)
        Me.txtContactZipCode.Name = "txtContactZipCode"
        Me.txtContactZipCode.TabIndex = 9
        Me.txtContactZipCode.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsContact, "ZipCode", True))
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(6, 87)
        Me.Label35.Size = New System.Drawing.Size(108, 17)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 10
        Me.Label35.Text = "Home Phone :"
        '
        'txtContactCity
        '
        Me.txtContactCity.Location = New System.Drawing.Point(118, 32)
        Me.txtContactCity.Size = New System.Drawing.Size(100, 20)
        Me.txtContactCity.Name = "txtContactCity"
        Me.txtContactCity.TabIndex = 11
        Me.txtContactCity.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsContact, "City", True))
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(6, 113)
        Me.Label37.Size = New System.Drawing.Size(108, 17)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 12
        Me.Label37.Text = "Mobile :"
        '
        'txtContactAddress
        '
        Me.txtContactAddress.Location = New System.Drawing.Point(344, 6)
        Me.txtContactAddress.Size = New System.Drawing.Size(100, 20)
        Me.txtContactAddress.Name = "txtContactAddress"
        Me.txtContactAddress.TabIndex = 13
        Me.txtContactAddress.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsContact, "Address", True))
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(232, 87)
        Me.Label36.Size = New System.Drawing.Size(108, 17)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 14
        Me.Label36.Text = "Fax :"
        '
        'txtFaxNumber
        '
        Me.txtFaxNumber.Location = New System.Drawing.Point(344, 84)
        Me.txtFaxNumber.Size = New System.Drawing.Size(100, 20)
        Me.txtFaxNumber.Name = "txtFaxNumber"
        Me.txtFaxNumber.TabIndex = 15
        Me.txtFaxNumber.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsContact, "FaxNumber", True))
        '
        'txtWorkPhone
        '
        Me.txtWorkPhone.Location = New System.Drawing.Point(344, 58)
        Me.txtWorkPhone.Size = New System.Drawing.Size(100, 20)
        Me.txtWorkPhone.Name = "txtWorkPhone"
        Me.txtWorkPhone.TabIndex = 16
        Me.txtWorkPhone.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsContact, "WorkPhone", True))
        '
        'txtHomePhone
        '
        Me.txtHomePhone.Location = New System.Drawing.Point(118, 84)
        Me.txtHomePhone.Size = New System.Drawing.Size(100, 20)
        Me.txtHomePhone.Name = "txtHomePhone"
        Me.txtHomePhone.TabIndex = 17
        Me.txtHomePhone.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsContact, "HomePhone", True))
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(420, 20)
        Me.Button20.Size = New System.Drawing.Size(75, 24)
        Me.Button20.Name = "Button20"
        Me.Button20.TabIndex = 1
        Me.Button20.Text = "Delete"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(331, 20)
        Me.Button19.Size = New System.Drawing.Size(75, 24)
        Me.Button19.Name = "Button19"
        Me.Button19.TabIndex = 2
        Me.Button19.Text = "Save"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(242, 20)
        Me.Button18.Size = New System.Drawing.Size(75, 24)
        Me.Button18.Name = "Button18"
        Me.Button18.TabIndex = 3
        Me.Button18.Text = "Add"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'm_bnContacts
        '
        Me.m_bnContacts.Location = New System.Drawing.Point(8, 20)
        Me.m_bnContacts.Size = New System.Drawing.Size(220, 25)
        Me.m_bnContacts.Name = "m_bnContacts"
        Me.m_bnContacts.TabIndex = 4
        Me.m_bnContacts.AddNewItem = Nothing
        Me.m_bnContacts.BindingSource = Me.m_bsContact
        Me.m_bnContacts.CountItem = Me.BindingNavigatorCountItem7
        Me.m_bnContacts.DeleteItem = Nothing
        Me.m_bnContacts.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem7, Me.BindingNavigatorMovePreviousItem7, Me.BindingNavigatorSeparator21, Me.BindingNavigatorPositionItem7, Me.BindingNavigatorCountItem7, Me.BindingNavigatorMoveNextItem7, Me.BindingNavigatorMoveLastItem7, Me.BindingNavigatorSeparator22})
        Me.m_bnContacts.MoveFirstItem = Me.BindingNavigatorMoveFirstItem7
        Me.m_bnContacts.MoveLastItem = Me.BindingNavigatorMoveLastItem7
        Me.m_bnContacts.MoveNextItem = Me.BindingNavigatorMoveNextItem7
        Me.m_bnContacts.MovePreviousItem = Me.BindingNavigatorMovePreviousItem7
        Me.m_bnContacts.PositionItem = Me.BindingNavigatorPositionItem7
        Me.m_bnContacts.Dock = System.Windows.Forms.DockStyle.None
        '
        'BindingNavigatorCountItem7
        '
        Me.BindingNavigatorCountItem7.Name = "BindingNavigatorCountItem7"
        Me.BindingNavigatorCountItem7.Text = "of {0}"
        '
        'BindingNavigatorMoveFirstItem7
        '
        Me.BindingNavigatorMoveFirstItem7.Name = "BindingNavigatorMoveFirstItem7"
        Me.BindingNavigatorMoveFirstItem7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem7.Text = "|<"
        '
        'BindingNavigatorMovePreviousItem7
        '
        Me.BindingNavigatorMovePreviousItem7.Name = "BindingNavigatorMovePreviousItem7"
        Me.BindingNavigatorMovePreviousItem7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem7.Text = "<"
        '
        'BindingNavigatorSeparator21
        '
        Me.BindingNavigatorSeparator21.Name = "BindingNavigatorSeparator21"
        '
        'BindingNavigatorPositionItem7
        '
        Me.BindingNavigatorPositionItem7.Name = "BindingNavigatorPositionItem7"
        Me.BindingNavigatorPositionItem7.AutoSize = False
        Me.BindingNavigatorPositionItem7.Size = New System.Drawing.Size(40, 23)
        Me.BindingNavigatorPositionItem7.Text = "0"
        '
        'BindingNavigatorSeparator22
        '
        Me.BindingNavigatorSeparator22.Name = "BindingNavigatorSeparator22"
        '
        'm_bsDailySummary
        '
        Me.m_bsDailySummary.DataMember = "Daily"
        Me.m_bsDailySummary.DataSource = Me.m_dsWinPumperPal
        '
        'lblWater
        '
        Me.lblWater.Location = New System.Drawing.Point(834, 9)
        Me.lblWater.Size = New System.Drawing.Size(44, 17)
        Me.lblWater.Name = "lblWater"
        Me.lblWater.TabIndex = 5
        Me.lblWater.Text = "Water"
        '
        'ToolTipController1
        '
        '
        'lblOil
        '
        Me.lblOil.Location = New System.Drawing.Point(796, 9)
        Me.lblOil.Size = New System.Drawing.Size(34, 17)
        Me.lblOil.Name = "lblOil"
        Me.lblOil.TabIndex = 6
        Me.lblOil.Text = "Oil"
        '
        'lblValidation
        '
        Me.lblValidation.Location = New System.Drawing.Point(882, 4)
        Me.lblValidation.Size = New System.Drawing.Size(24, 24)
        Me.lblValidation.Name = "lblValidation"
        Me.lblValidation.TabIndex = 7
        Me.lblValidation.Text = ""
        Me.lblValidation.ImageList = Me.imlValidation
        '
        '[Type]
        '
        Me.[Type].Name = "[Type]"
        Me.[Type].DataPropertyName = "Type"
        Me.[Type].HeaderText = "Type"
        Me.[Type].Name = "Type"
        Me.[Type].DataSource = Me.m_bsTankTypeLookup
        Me.[Type].DisplayMember = "DisplayMember"
        Me.[Type].ValueMember = "LookupCode"
        '
        'CalcMethod
        '
        Me.CalcMethod.Name = "CalcMethod"
        Me.CalcMethod.DataPropertyName = "CalcMethod"
        Me.CalcMethod.HeaderText = "Calc Method"
        Me.CalcMethod.Name = "CalcMethod"
        Me.CalcMethod.DataSource = Me.m_bsCalcMethodLookup
        Me.CalcMethod.DisplayMember = "DisplayMember"
        Me.CalcMethod.ValueMember = "LookupCode"
        '
        'Use
        '
        Me.Use.Name = "Use"
        Me.Use.DataPropertyName = "Use"
        Me.Use.HeaderText = "Use"
        Me.Use.Name = "Use"
        Me.Use.DataSource = Me.m_bsTankUseLookup
        Me.Use.DisplayMember = "DisplayMember"
        Me.Use.ValueMember = "LookupCode"
        '
        'TankStrap
        '
        Me.TankStrap.Name = "TankStrap"
        Me.TankStrap.HeaderText = "Strap"
        Me.TankStrap.Name = "TankStrap"
        Me.TankStrap.Text = "Strap"
        Me.TankStrap.UseColumnTextForButtonValue = True
        '
        'lblTankPurchNo7
        '
        Me.lblTankPurchNo7.Location = New System.Drawing.Point(130, 16)
        Me.lblTankPurchNo7.Size = New System.Drawing.Size(70, 17)
        Me.lblTankPurchNo7.Name = "lblTankPurchNo7"
        Me.lblTankPurchNo7.TabIndex = 4
        Me.lblTankPurchNo7.Text = ""
        '
        'tpDailyWaterMeter
        '
        Me.tpDailyWaterMeter.Controls.Add(Me.m_pnlWaterMeter)
        Me.tpDailyWaterMeter.Name = "tpDailyWaterMeter"
        Me.tpDailyWaterMeter.Text = "Water Meter"
        '
        'm_pnlWaterMeter
        '
        Me.m_pnlWaterMeter.Controls.Add(Me.grpWaterMeter)
        Me.m_pnlWaterMeter.AutoScroll = True
        Me.m_pnlWaterMeter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_pnlWaterMeter.Size = New System.Drawing.Size(488, 170)
        Me.m_pnlWaterMeter.Name = "m_pnlWaterMeter"
        Me.m_pnlWaterMeter.TabIndex = 0
        '
        'grpWaterMeter
        '
        Me.grpWaterMeter.Controls.Add(Me.Label117)
        Me.grpWaterMeter.Controls.Add(Me.txtDailyWaterMeterReading)
        Me.grpWaterMeter.Controls.Add(Me.Label118)
        Me.grpWaterMeter.Controls.Add(Me.lblDailyPriorWaterMeterReading)
        Me.grpWaterMeter.Controls.Add(Me.Label119)
        Me.grpWaterMeter.Controls.Add(Me.txtDailyWaterMeterFactor)
        Me.grpWaterMeter.Controls.Add(Me.Label120)
        Me.grpWaterMeter.Controls.Add(Me.txtDailyWaterMeterBbls)
        Me.grpWaterMeter.Controls.Add(Me.chkDailyWaterMeterUseOdometer)
        Me.grpWaterMeter.Controls.Add(Me.lblLWTR)
        Me.grpWaterMeter.Controls.Add(Me.txtLWTR)
        Me.grpWaterMeter.Controls.Add(Me.lblWtrSpGr)
        Me.grpWaterMeter.Controls.Add(Me.txtWtrSpGr2)
        Me.grpWaterMeter.Controls.Add(Me.lblChlorides)
        Me.grpWaterMeter.Controls.Add(Me.txtChlorides2)
        Me.grpWaterMeter.Controls.Add(Me.lblTbgPres2)
        Me.grpWaterMeter.Controls.Add(Me.txtTbgPres2)
        Me.grpWaterMeter.Controls.Add(Me.lblUpstreamPres)
        Me.grpWaterMeter.Controls.Add(Me.txtUpstreamPres)
        Me.grpWaterMeter.Location = New System.Drawing.Point(6, 6)
        Me.grpWaterMeter.Size = New System.Drawing.Size(464, 154)
        Me.grpWaterMeter.Name = "grpWaterMeter"
        Me.grpWaterMeter.TabIndex = 0
        Me.grpWaterMeter.Text = "Water Meter"
        '
        'lblDailyPriorWaterMeterReading
        '
        Me.lblDailyPriorWaterMeterReading.Location = New System.Drawing.Point(346, 20)
        Me.lblDailyPriorWaterMeterReading.Size = New System.Drawing.Size(100, 17)
        Me.lblDailyPriorWaterMeterReading.Name = "lblDailyPriorWaterMeterReading"
        Me.lblDailyPriorWaterMeterReading.TabIndex = 1
        Me.lblDailyPriorWaterMeterReading.Text = ""
        Me.lblDailyPriorWaterMeterReading.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDailyPriorWaterMeterReading.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailyWaterMeter, "PriorMtrReading", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N1"))
        '
        'txtDailyWaterMeterFactor
        '
        Me.txtDailyWaterMeterFactor.Location = New System.Drawing.Point(120, 46)
        Me.txtDailyWaterMeterFactor.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyWaterMeterFactor.Name = "txtDailyWaterMeterFactor"
        Me.txtDailyWaterMeterFactor.TabIndex = 2
        Me.txtDailyWaterMeterFactor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWaterMeter, "MtrFactor", True))
        '
        'txtDailyWaterMeterBbls
        '
        Me.txtDailyWaterMeterBbls.Location = New System.Drawing.Point(346, 46)
        Me.txtDailyWaterMeterBbls.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyWaterMeterBbls.Name = "txtDailyWaterMeterBbls"
        Me.txtDailyWaterMeterBbls.TabIndex = 3
        Me.txtDailyWaterMeterBbls.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWaterMeter, "Bbls", True))
        '
        'txtDailyWaterMeterReading
        '
        Me.txtDailyWaterMeterReading.Location = New System.Drawing.Point(120, 20)
        Me.txtDailyWaterMeterReading.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyWaterMeterReading.Name = "txtDailyWaterMeterReading"
        Me.txtDailyWaterMeterReading.TabIndex = 4
        Me.txtDailyWaterMeterReading.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWaterMeter, "MtrReading", True))
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(8, 23)
        Me.Label117.Size = New System.Drawing.Size(108, 17)
        Me.Label117.Name = "Label117"
        Me.Label117.TabIndex = 5
        Me.Label117.Text = "Meter Reading :"
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(234, 23)
        Me.Label118.Size = New System.Drawing.Size(108, 17)
        Me.Label118.Name = "Label118"
        Me.Label118.TabIndex = 6
        Me.Label118.Text = "Prior Reading :"
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(8, 49)
        Me.Label119.Size = New System.Drawing.Size(108, 17)
        Me.Label119.Name = "Label119"
        Me.Label119.TabIndex = 7
        Me.Label119.Text = "Meter Factor :"
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(234, 49)
        Me.Label120.Size = New System.Drawing.Size(108, 17)
        Me.Label120.Name = "Label120"
        Me.Label120.TabIndex = 8
        Me.Label120.Text = "Bbls :"
        '
        'chkCalcGas
        '
        Me.chkCalcGas.Location = New System.Drawing.Point(200, 100)
        Me.chkCalcGas.Size = New System.Drawing.Size(120, 19)
        Me.chkCalcGas.Name = "chkCalcGas"
        Me.chkCalcGas.TabIndex = 10
        Me.chkCalcGas.Properties.Caption = "Calculate Gas"
        Me.chkCalcGas.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "CalcGas", True))
        '
        'chkDailyWaterMeterUseOdometer
        '
        Me.chkDailyWaterMeterUseOdometer.Location = New System.Drawing.Point(8, 72)
        Me.chkDailyWaterMeterUseOdometer.Size = New System.Drawing.Size(170, 19)
        Me.chkDailyWaterMeterUseOdometer.Name = "chkDailyWaterMeterUseOdometer"
        Me.chkDailyWaterMeterUseOdometer.TabIndex = 9
        Me.chkDailyWaterMeterUseOdometer.Properties.Caption = "Use Odometer"
        Me.chkDailyWaterMeterUseOdometer.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWaterMeter, "UseOdometer", True))
        '
        'm_cboxWaterMeter
        '
        Me.m_cboxWaterMeter.Location = New System.Drawing.Point(334, 32)
        Me.m_cboxWaterMeter.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxWaterMeter.Name = "m_cboxWaterMeter"
        Me.m_cboxWaterMeter.TabIndex = 1
        Me.m_cboxWaterMeter.Text = "Water Meter"
        Me.m_cboxWaterMeter.UseVisualStyleBackColor = True
        Me.m_cboxWaterMeter.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "EquipDatWaterMeter", True))
        '
        'lblPurchNo
        '
        Me.lblPurchNo.Location = New System.Drawing.Point(85, 171)
        Me.lblPurchNo.Size = New System.Drawing.Size(100, 17)
        Me.lblPurchNo.Name = "lblPurchNo"
        Me.lblPurchNo.TabIndex = 8
        Me.lblPurchNo.Text = ""
        Me.lblPurchNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        '
        'lblPurchNo2
        '
        Me.lblPurchNo2.Location = New System.Drawing.Point(6, 171)
        Me.lblPurchNo2.Size = New System.Drawing.Size(76, 17)
        Me.lblPurchNo2.Name = "lblPurchNo2"
        Me.lblPurchNo2.TabIndex = 9
        Me.lblPurchNo2.Text = "Purchaser # :"
        '
        'btnEquipGasMeterCalcCoef
        '
        Me.btnEquipGasMeterCalcCoef.Location = New System.Drawing.Point(234, 46)
        Me.btnEquipGasMeterCalcCoef.Size = New System.Drawing.Size(92, 24)
        Me.btnEquipGasMeterCalcCoef.Name = "btnEquipGasMeterCalcCoef"
        Me.btnEquipGasMeterCalcCoef.TabIndex = 3
        Me.btnEquipGasMeterCalcCoef.Text = "Calculate"
        Me.btnEquipGasMeterCalcCoef.UseVisualStyleBackColor = True
        '
        'grpGasProp
        '
        Me.grpGasProp.Controls.Add(Me.Label39)
        Me.grpGasProp.Controls.Add(Me.txtEquipGasMeterMolePercentH2S)
        Me.grpGasProp.Controls.Add(Me.Label40)
        Me.grpGasProp.Controls.Add(Me.txtEquipGasMeterMolePercentCO2)
        Me.grpGasProp.Controls.Add(Me.Label41)
        Me.grpGasProp.Controls.Add(Me.txtEquipGasMeterMolePercentN2)
        Me.grpGasProp.Controls.Add(Me.Label42)
        Me.grpGasProp.Controls.Add(Me.txtEquipGasMeterSpecificGravity)
        Me.grpGasProp.Location = New System.Drawing.Point(6, 166)
        Me.grpGasProp.Size = New System.Drawing.Size(464, 76)
        Me.grpGasProp.Name = "grpGasProp"
        Me.grpGasProp.TabIndex = 37
        Me.grpGasProp.Text = "Gas Properties"
        '
        'txtEquipGasMeterMolePercentH2S
        '
        Me.txtEquipGasMeterMolePercentH2S.Location = New System.Drawing.Point(120, 20)
        Me.txtEquipGasMeterMolePercentH2S.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterMolePercentH2S.Name = "txtEquipGasMeterMolePercentH2S"
        Me.txtEquipGasMeterMolePercentH2S.TabIndex = 0
        Me.txtEquipGasMeterMolePercentH2S.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "MolePctH2S", True))
        '
        'txtEquipGasMeterMolePercentCO2
        '
        Me.txtEquipGasMeterMolePercentCO2.Location = New System.Drawing.Point(346, 20)
        Me.txtEquipGasMeterMolePercentCO2.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterMolePercentCO2.Name = "txtEquipGasMeterMolePercentCO2"
        Me.txtEquipGasMeterMolePercentCO2.TabIndex = 1
        Me.txtEquipGasMeterMolePercentCO2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "MolePctCO2", True))
        '
        'txtEquipGasMeterMolePercentN2
        '
        Me.txtEquipGasMeterMolePercentN2.Location = New System.Drawing.Point(120, 46)
        Me.txtEquipGasMeterMolePercentN2.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterMolePercentN2.Name = "txtEquipGasMeterMolePercentN2"
        Me.txtEquipGasMeterMolePercentN2.TabIndex = 2
        Me.txtEquipGasMeterMolePercentN2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "MolePctN2", True))
        '
        'txtEquipGasMeterSpecificGravity
        '
        Me.txtEquipGasMeterSpecificGravity.Location = New System.Drawing.Point(346, 46)
        Me.txtEquipGasMeterSpecificGravity.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterSpecificGravity.Name = "txtEquipGasMeterSpecificGravity"
        Me.txtEquipGasMeterSpecificGravity.TabIndex = 3
        Me.txtEquipGasMeterSpecificGravity.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "GasGravity", True))
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 23)
        Me.Label39.Size = New System.Drawing.Size(108, 17)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "Mole % H2S :"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(234, 23)
        Me.Label40.Size = New System.Drawing.Size(108, 17)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 5
        Me.Label40.Text = "Mole % CO2 :"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(8, 49)
        Me.Label41.Size = New System.Drawing.Size(108, 17)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 6
        Me.Label41.Text = "Mole % N2 :"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(234, 49)
        Me.Label42.Size = New System.Drawing.Size(108, 17)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "Specific Gravity :"
        '
        'grpGasMeterFlowCond
        '
        Me.grpGasMeterFlowCond.Controls.Add(Me.lblEquipGasMeterLinePres)
        Me.grpGasMeterFlowCond.Controls.Add(Me.txtEquipGasMeterLinePres)
        Me.grpGasMeterFlowCond.Controls.Add(Me.lblEquipGasMeterDiff)
        Me.grpGasMeterFlowCond.Controls.Add(Me.txtEquipGasMeterDiff)
        Me.grpGasMeterFlowCond.Controls.Add(Me.LabelControl50)
        Me.grpGasMeterFlowCond.Controls.Add(Me.txtEquipGasMeterTempAvg)
        Me.grpGasMeterFlowCond.Controls.Add(Me.btnEquipGasMeterCalcCoef)
        Me.grpGasMeterFlowCond.Controls.Add(Me.lblBetaRatio2)
        Me.grpGasMeterFlowCond.Controls.Add(Me.txtBetaRatio)
        Me.grpGasMeterFlowCond.Controls.Add(Me.lblEquipGasMeterCalcRateMcfd2)
        Me.grpGasMeterFlowCond.Controls.Add(Me.txtEquipGasMeterCalcRateMcfd)
        Me.grpGasMeterFlowCond.Location = New System.Drawing.Point(484, 166)
        Me.grpGasMeterFlowCond.Size = New System.Drawing.Size(570, 106)
        Me.grpGasMeterFlowCond.Name = "grpGasMeterFlowCond"
        Me.grpGasMeterFlowCond.TabIndex = 38
        Me.grpGasMeterFlowCond.Text = "Flow Conditions"
        '
        'txtEquipGasMeterDiff
        '
        Me.txtEquipGasMeterDiff.Location = New System.Drawing.Point(346, 20)
        Me.txtEquipGasMeterDiff.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterDiff.Name = "txtEquipGasMeterDiff"
        Me.txtEquipGasMeterDiff.TabIndex = 4
        Me.txtEquipGasMeterDiff.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "Diff", True))
        '
        'lblEquipGasMeterDiff
        '
        Me.lblEquipGasMeterDiff.Location = New System.Drawing.Point(234, 23)
        Me.lblEquipGasMeterDiff.Size = New System.Drawing.Size(108, 17)
        Me.lblEquipGasMeterDiff.Name = "lblEquipGasMeterDiff"
        Me.lblEquipGasMeterDiff.TabIndex = 5
        Me.lblEquipGasMeterDiff.Text = "Differential :"
        '
        'txtEquipGasMeterLinePres
        '
        Me.txtEquipGasMeterLinePres.Location = New System.Drawing.Point(120, 20)
        Me.txtEquipGasMeterLinePres.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterLinePres.Name = "txtEquipGasMeterLinePres"
        Me.txtEquipGasMeterLinePres.TabIndex = 6
        Me.txtEquipGasMeterLinePres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "LinePres", True))
        '
        'lblEquipGasMeterLinePres
        '
        Me.lblEquipGasMeterLinePres.Location = New System.Drawing.Point(8, 23)
        Me.lblEquipGasMeterLinePres.Size = New System.Drawing.Size(108, 17)
        Me.lblEquipGasMeterLinePres.Name = "lblEquipGasMeterLinePres"
        Me.lblEquipGasMeterLinePres.TabIndex = 7
        Me.lblEquipGasMeterLinePres.Text = "Line Pres :"
        '
        'txtEquipGasMeterTempAvg
        '
        Me.txtEquipGasMeterTempAvg.Location = New System.Drawing.Point(120, 46)
        Me.txtEquipGasMeterTempAvg.Size = New System.Drawing.Size(100, 20)
        Me.txtEquipGasMeterTempAvg.Name = "txtEquipGasMeterTempAvg"
        Me.txtEquipGasMeterTempAvg.TabIndex = 8
        Me.txtEquipGasMeterTempAvg.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "TempAvg", True))
        '
        'LabelControl50
        '
        Me.LabelControl50.Location = New System.Drawing.Point(8, 49)
        Me.LabelControl50.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.TabIndex = 9
        Me.LabelControl50.Text = "Temp Avg :"
        '
        'lblEquipGasMeterCalcRateMcfd2
        '
        Me.lblEquipGasMeterCalcRateMcfd2.Location = New System.Drawing.Point(8, 79)
        Me.lblEquipGasMeterCalcRateMcfd2.Size = New System.Drawing.Size(108, 17)
        Me.lblEquipGasMeterCalcRateMcfd2.Name = "lblEquipGasMeterCalcRateMcfd2"
        Me.lblEquipGasMeterCalcRateMcfd2.TabIndex = 10
        Me.lblEquipGasMeterCalcRateMcfd2.Text = "Calc Rate Mcfd :"
        '
        'm_dsWinPumperPal
        '
        Me.m_dsWinPumperPal.DataSetName = "DSWinPumperPal"
        Me.m_dsWinPumperPal.EnforceConstraints = False
        Me.m_dsWinPumperPal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'm_bsDailyLACT
        '
        Me.m_bsDailyLACT.DataMember = "DailyLACT"
        Me.m_bsDailyLACT.DataSource = Me.m_dsWinPumperPal
        '
        'm_dtpEndDate
        '
        Me.m_dtpEndDate.Location = New System.Drawing.Point(617, 6)
        Me.m_dtpEndDate.Size = New System.Drawing.Size(100, 20)
        Me.m_dtpEndDate.Name = "m_dtpEndDate"
        Me.m_dtpEndDate.TabIndex = 8
        Me.m_dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.m_dtpEndDate.CustomFormat = "MM/dd/yy"
        '
        'm_dtpBeginDate
        '
        Me.m_dtpBeginDate.Location = New System.Drawing.Point(475, 6)
        Me.m_dtpBeginDate.Size = New System.Drawing.Size(100, 20)
        Me.m_dtpBeginDate.Name = "m_dtpBeginDate"
        Me.m_dtpBeginDate.TabIndex = 9
        Me.m_dtpBeginDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.m_dtpBeginDate.CustomFormat = "MM/dd/yy"
        '
        'm_lbEndDate
        '
        Me.m_lbEndDate.Location = New System.Drawing.Point(582, 9)
        Me.m_lbEndDate.Size = New System.Drawing.Size(34, 17)
        Me.m_lbEndDate.Name = "m_lbEndDate"
        Me.m_lbEndDate.TabIndex = 10
        Me.m_lbEndDate.Text = "End:"
        '
        'm_lbBeginDate
        '
        Me.m_lbBeginDate.Location = New System.Drawing.Point(432, 9)
        Me.m_lbBeginDate.Size = New System.Drawing.Size(42, 17)
        Me.m_lbBeginDate.Name = "m_lbBeginDate"
        Me.m_lbBeginDate.TabIndex = 11
        Me.m_lbBeginDate.Text = "Begin:"
        '
        'grpTanks7Thru12
        '
        Me.grpTanks7Thru12.Controls.Add(Me.m_gbTank7)
        Me.grpTanks7Thru12.Controls.Add(Me.m_gbTank8)
        Me.grpTanks7Thru12.Controls.Add(Me.m_gbTank9)
        Me.grpTanks7Thru12.Controls.Add(Me.m_gbTank10)
        Me.grpTanks7Thru12.Controls.Add(Me.m_gbTank11)
        Me.grpTanks7Thru12.Controls.Add(Me.m_gbTank12)
        Me.grpTanks7Thru12.Location = New System.Drawing.Point(6, 194)
        Me.grpTanks7Thru12.Size = New System.Drawing.Size(780, 212)
        Me.grpTanks7Thru12.Name = "grpTanks7Thru12"
        Me.grpTanks7Thru12.TabIndex = 15
        Me.grpTanks7Thru12.Text = "Tanks 7 - 12"
        '
        'gvDaily
        '
        Me.gvDaily.Name = "gvDaily"
        Me.gvDaily.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDate, Me.colGasProduction, Me.colOilProduction, Me.colWaterProduction, Me.colHoursProduced, Me.colSalesTime, Me.colChokeSize, Me.colTubingPressure, Me.colCasingPressure, Me.colLinePressure, Me.colStatus, Me.colComments, Me.colTankGauge1, Me.colTankGauge2, Me.colTankGauge3, Me.colTankGauge4, Me.colTankGauge5, Me.colTankGauge6, Me.colTankGauge7, Me.colTankGauge8, Me.colTankGauge9, Me.colTankGauge10, Me.colTankGauge11, Me.colTankGauge12, Me.colOilStock, Me.colOilSales, Me.colWaterStock, Me.colWaterDisposition, Me.colProducingMethod, Me.colSource, Me.colShutInPressure, Me.colShutInHours, Me.colCheckMeterGasProduction, Me.colCheckOilProduction, Me.colCheckWaterProduction, Me.colGasPlateSize, Me.colGasChartType, Me.colGasCoefficient, Me.colGasCum, Me.colGasTemperature, Me.colGasDifferential, Me.colReason1, Me.colReason2, Me.colModified, Me.colUser, Me.colDownTimeHours, Me.colWaterDrawoff, Me.colOilAdjustment, Me.colOilTransferOn, Me.colWaterTransferOn, Me.colTestDate, Me.colStatusDate, Me.colProcessingStatus, Me.colProcessingMessage, Me.colPropertyNumber, Me.colGasInjection, Me.colGasBuyBack, Me.colGasFlare, Me.colBHP, Me.colSubPumpFrequency, Me.colLWTR, Me.colWaterSpecGrav, Me.colChlorides})
        Me.gvDaily.GridControl = Me.grdDaily
        Me.gvDaily.OptionsBehavior.Editable = False
        Me.gvDaily.OptionsView.ColumnAutoWidth = False
        Me.gvDaily.OptionsView.ShowGroupPanel = False
        Me.gvDaily.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        '
        'grpEquipWell
        '
        Me.grpEquipWell.Controls.Add(Me.Label74)
        Me.grpEquipWell.Controls.Add(Me.WellZoneTextEdit)
        Me.grpEquipWell.Controls.Add(Me.Label75)
        Me.grpEquipWell.Controls.Add(Me.WellPerforationsTextEdit)
        Me.grpEquipWell.Controls.Add(Me.Label76)
        Me.grpEquipWell.Controls.Add(Me.WellTubingDescMemoEdit)
        Me.grpEquipWell.Controls.Add(Me.Label77)
        Me.grpEquipWell.Controls.Add(Me.WellCasingDescMemoEdit)
        Me.grpEquipWell.Controls.Add(Me.Label78)
        Me.grpEquipWell.Controls.Add(Me.WellPackerDescMemoEdit)
        Me.grpEquipWell.Controls.Add(Me.Label79)
        Me.grpEquipWell.Controls.Add(Me.WellTubingHeadMemoEdit)
        Me.grpEquipWell.Controls.Add(Me.Label80)
        Me.grpEquipWell.Controls.Add(Me.WellCasingHeadMemoEdit)
        Me.grpEquipWell.Controls.Add(Me.Label497)
        Me.grpEquipWell.Controls.Add(Me.WellNotesMemoEdit)
        Me.grpEquipWell.Location = New System.Drawing.Point(559, 6)
        Me.grpEquipWell.Size = New System.Drawing.Size(864, 248)
        Me.grpEquipWell.Name = "grpEquipWell"
        Me.grpEquipWell.TabIndex = 4
        Me.grpEquipWell.Text = "Well"
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(8, 23)
        Me.Label74.Size = New System.Drawing.Size(108, 17)
        Me.Label74.Name = "Label74"
        Me.Label74.TabIndex = 7
        Me.Label74.Text = "Well Zone :"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(234, 23)
        Me.Label75.Size = New System.Drawing.Size(108, 17)
        Me.Label75.Name = "Label75"
        Me.Label75.TabIndex = 8
        Me.Label75.Text = "Well Perforations :"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(8, 49)
        Me.Label76.Size = New System.Drawing.Size(108, 17)
        Me.Label76.Name = "Label76"
        Me.Label76.TabIndex = 9
        Me.Label76.Text = "Well Tubing Desc :"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(434, 49)
        Me.Label77.Size = New System.Drawing.Size(108, 17)
        Me.Label77.Name = "Label77"
        Me.Label77.TabIndex = 10
        Me.Label77.Text = "Well Casing Desc :"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(8, 115)
        Me.Label78.Size = New System.Drawing.Size(108, 17)
        Me.Label78.Name = "Label78"
        Me.Label78.TabIndex = 11
        Me.Label78.Text = "Well Packer Desc :"
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(434, 115)
        Me.Label79.Size = New System.Drawing.Size(108, 17)
        Me.Label79.Name = "Label79"
        Me.Label79.TabIndex = 12
        Me.Label79.Text = "Well Tubing Head :"
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(8, 181)
        Me.Label80.Size = New System.Drawing.Size(108, 17)
        Me.Label80.Name = "Label80"
        Me.Label80.TabIndex = 13
        Me.Label80.Text = "Well Casing Head :"
        '
        'pnlEquipNotes
        '
        Me.pnlEquipNotes.Controls.Add(Me.Label498)
        Me.pnlEquipNotes.Controls.Add(Me.cboEquipmentNotesDate)
        Me.pnlEquipNotes.Controls.Add(Me.btnAddEquipNotes)
        Me.pnlEquipNotes.Controls.Add(Me.btnSaveEquipNotes)
        Me.pnlEquipNotes.Controls.Add(Me.btnDeleteEquipNotes)
        Me.pnlEquipNotes.Controls.Add(Me.grpEquipNotes)
        Me.pnlEquipNotes.AutoScroll = True
        Me.pnlEquipNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlEquipNotes.Size = New System.Drawing.Size(1015, 106)
        Me.pnlEquipNotes.Name = "pnlEquipNotes"
        Me.pnlEquipNotes.TabIndex = 0
        '
        'grpEquipNotes
        '
        Me.grpEquipNotes.Controls.Add(Me.Label499)
        Me.grpEquipNotes.Controls.Add(Me.MemoEdit1)
        Me.grpEquipNotes.Location = New System.Drawing.Point(559, 6)
        Me.grpEquipNotes.Size = New System.Drawing.Size(438, 90)
        Me.grpEquipNotes.Name = "grpEquipNotes"
        Me.grpEquipNotes.TabIndex = 4
        Me.grpEquipNotes.Text = "Notes"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Location = New System.Drawing.Point(120, 20)
        Me.MemoEdit1.Size = New System.Drawing.Size(300, 60)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.TabIndex = 0
        Me.MemoEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentOther, "Notes", True))
        '
        'grpEquipOther
        '
        Me.grpEquipOther.Controls.Add(Me.Label87)
        Me.grpEquipOther.Controls.Add(Me.txtDehydrator)
        Me.grpEquipOther.Controls.Add(Me.Label88)
        Me.grpEquipOther.Controls.Add(Me.OtherTreatersMemoEdit)
        Me.grpEquipOther.Controls.Add(Me.Label89)
        Me.grpEquipOther.Controls.Add(Me.OtherTransPumpsMemoEdit)
        Me.grpEquipOther.Location = New System.Drawing.Point(559, 6)
        Me.grpEquipOther.Size = New System.Drawing.Size(438, 182)
        Me.grpEquipOther.Name = "grpEquipOther"
        Me.grpEquipOther.TabIndex = 4
        Me.grpEquipOther.Text = "Other"
        '
        'txtDehydrator
        '
        Me.txtDehydrator.Location = New System.Drawing.Point(120, 20)
        Me.txtDehydrator.Size = New System.Drawing.Size(100, 20)
        Me.txtDehydrator.Name = "txtDehydrator"
        Me.txtDehydrator.TabIndex = 2
        Me.txtDehydrator.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentOther, "OtherDehydratorModel", True))
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(8, 23)
        Me.Label87.Size = New System.Drawing.Size(108, 17)
        Me.Label87.Name = "Label87"
        Me.Label87.TabIndex = 3
        Me.Label87.Text = "Dehydrator Model :"
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(8, 49)
        Me.Label88.Size = New System.Drawing.Size(108, 17)
        Me.Label88.Name = "Label88"
        Me.Label88.TabIndex = 4
        Me.Label88.Text = "Treaters :"
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(8, 115)
        Me.Label89.Size = New System.Drawing.Size(108, 17)
        Me.Label89.Name = "Label89"
        Me.Label89.TabIndex = 5
        Me.Label89.Text = "Transfer Pumps :"
        '
        'chkEquipGasMeterCalcCoef
        '
        Me.chkEquipGasMeterCalcCoef.Location = New System.Drawing.Point(458, 36)
        Me.chkEquipGasMeterCalcCoef.Size = New System.Drawing.Size(170, 19)
        Me.chkEquipGasMeterCalcCoef.Name = "chkEquipGasMeterCalcCoef"
        Me.chkEquipGasMeterCalcCoef.TabIndex = 39
        Me.chkEquipGasMeterCalcCoef.Properties.Caption = "Calculate Coefficient"
        Me.chkEquipGasMeterCalcCoef.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "CalcCoefficient", True))
        '
        'm_bsEquipmentCompressor
        '
        Me.m_bsEquipmentCompressor.DataMember = "EquipmentCompressor"
        Me.m_bsEquipmentCompressor.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsEquipmentPumpingUnit
        '
        Me.m_bsEquipmentPumpingUnit.DataMember = "EquipmentPumpingUnit"
        Me.m_bsEquipmentPumpingUnit.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsEquipmentPlunger
        '
        Me.m_bsEquipmentPlunger.DataMember = "EquipmentPlunger"
        Me.m_bsEquipmentPlunger.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsEquipmentSubPump
        '
        Me.m_bsEquipmentSubPump.DataMember = "EquipmentSubPump"
        Me.m_bsEquipmentSubPump.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsEquipmentWell
        '
        Me.m_bsEquipmentWell.DataMember = "EquipmentWell"
        Me.m_bsEquipmentWell.DataSource = Me.m_dsWinPumperPal
        '
        'pnlEquipmentPlunger
        '
        Me.pnlEquipmentPlunger.Controls.Add(Me.Label453)
        Me.pnlEquipmentPlunger.Controls.Add(Me.cboEquipmentPlungerDate)
        Me.pnlEquipmentPlunger.Controls.Add(Me.btnAddPlunger)
        Me.pnlEquipmentPlunger.Controls.Add(Me.btnSavePlunger)
        Me.pnlEquipmentPlunger.Controls.Add(Me.btnDeletePlunger)
        Me.pnlEquipmentPlunger.Controls.Add(Me.grpEquipPlunger)
        Me.pnlEquipmentPlunger.AutoScroll = True
        Me.pnlEquipmentPlunger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlEquipmentPlunger.Size = New System.Drawing.Size(1441, 238)
        Me.pnlEquipmentPlunger.Name = "pnlEquipmentPlunger"
        Me.pnlEquipmentPlunger.TabIndex = 0
        '
        'btnAddPlunger
        '
        Me.btnAddPlunger.Location = New System.Drawing.Point(292, 6)
        Me.btnAddPlunger.Size = New System.Drawing.Size(75, 24)
        Me.btnAddPlunger.Name = "btnAddPlunger"
        Me.btnAddPlunger.TabIndex = 0
        Me.btnAddPlunger.Text = "Add"
        Me.btnAddPlunger.UseVisualStyleBackColor = True
        '
        'cboEquipmentPlungerDate
        '
        Me.cboEquipmentPlungerDate.Location = New System.Drawing.Point(118, 6)
        Me.cboEquipmentPlungerDate.Size = New System.Drawing.Size(160, 20)
        Me.cboEquipmentPlungerDate.Name = "cboEquipmentPlungerDate"
        Me.cboEquipmentPlungerDate.TabIndex = 1
        Me.cboEquipmentPlungerDate.Properties.DataSource = Me.m_bsEquipmentPlunger
        Me.cboEquipmentPlungerDate.Properties.DisplayMember = "Date"
        Me.cboEquipmentPlungerDate.Properties.ValueMember = "Date"
        Me.cboEquipmentPlungerDate.Properties.NullText = ""
        Me.cboEquipmentPlungerDate.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Date", "")})
        Me.cboEquipmentPlungerDate.Properties.ShowHeader = False
        '
        'btnSaveDataCollected
        '
        Me.btnSaveDataCollected.Location = New System.Drawing.Point(6, 166)
        Me.btnSaveDataCollected.Size = New System.Drawing.Size(75, 24)
        Me.btnSaveDataCollected.Name = "btnSaveDataCollected"
        Me.btnSaveDataCollected.TabIndex = 2
        Me.btnSaveDataCollected.Text = "Save"
        Me.btnSaveDataCollected.UseVisualStyleBackColor = True
        '
        'btnSaveGasMeter
        '
        Me.btnSaveGasMeter.Location = New System.Drawing.Point(371, 6)
        Me.btnSaveGasMeter.Size = New System.Drawing.Size(75, 24)
        Me.btnSaveGasMeter.Name = "btnSaveGasMeter"
        Me.btnSaveGasMeter.TabIndex = 40
        Me.btnSaveGasMeter.Text = "Save"
        Me.btnSaveGasMeter.UseVisualStyleBackColor = True
        '
        'btnAddGasMeter
        '
        Me.btnAddGasMeter.Location = New System.Drawing.Point(282, 6)
        Me.btnAddGasMeter.Size = New System.Drawing.Size(75, 24)
        Me.btnAddGasMeter.Name = "btnAddGasMeter"
        Me.btnAddGasMeter.TabIndex = 41
        Me.btnAddGasMeter.Text = "Add"
        Me.btnAddGasMeter.UseVisualStyleBackColor = True
        '
        'cboEquipDateGasMeter
        '
        Me.cboEquipDateGasMeter.Location = New System.Drawing.Point(118, 6)
        Me.cboEquipDateGasMeter.Size = New System.Drawing.Size(150, 21)
        Me.cboEquipDateGasMeter.Name = "cboEquipDateGasMeter"
        Me.cboEquipDateGasMeter.TabIndex = 42
        Me.cboEquipDateGasMeter.DataSource = Me.m_bsEquipmentGasMeterLookup
        Me.cboEquipDateGasMeter.DisplayMember = "Date"
        Me.cboEquipDateGasMeter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblEquipDateGasMeter
        '
        Me.lblEquipDateGasMeter.Location = New System.Drawing.Point(6, 9)
        Me.lblEquipDateGasMeter.Size = New System.Drawing.Size(108, 17)
        Me.lblEquipDateGasMeter.Name = "lblEquipDateGasMeter"
        Me.lblEquipDateGasMeter.TabIndex = 43
        Me.lblEquipDateGasMeter.Text = "Date :"
        '
        'grpEquipTanks
        '
        Me.grpEquipTanks.Controls.Add(Me.lblEquipDateTanks)
        Me.grpEquipTanks.Controls.Add(Me.cboEquipDateTanks)
        Me.grpEquipTanks.Controls.Add(Me.btnAddTanks)
        Me.grpEquipTanks.Controls.Add(Me.btnSaveTanks)
        Me.grpEquipTanks.Controls.Add(Me.grdEquipTanks)
        Me.grpEquipTanks.Location = New System.Drawing.Point(6, 6)
        Me.grpEquipTanks.Size = New System.Drawing.Size(1082, 362)
        Me.grpEquipTanks.Name = "grpEquipTanks"
        Me.grpEquipTanks.TabIndex = 0
        Me.grpEquipTanks.Text = "Tanks"
        '
        'btnSaveTanks
        '
        Me.btnSaveTanks.Location = New System.Drawing.Point(373, 20)
        Me.btnSaveTanks.Size = New System.Drawing.Size(75, 24)
        Me.btnSaveTanks.Name = "btnSaveTanks"
        Me.btnSaveTanks.TabIndex = 1
        Me.btnSaveTanks.Text = "Save"
        Me.btnSaveTanks.UseVisualStyleBackColor = True
        '
        'btnAddTanks
        '
        Me.btnAddTanks.Location = New System.Drawing.Point(284, 20)
        Me.btnAddTanks.Size = New System.Drawing.Size(75, 24)
        Me.btnAddTanks.Name = "btnAddTanks"
        Me.btnAddTanks.TabIndex = 2
        Me.btnAddTanks.Text = "Add"
        Me.btnAddTanks.UseVisualStyleBackColor = True
        '
        'cboEquipDateTanks
        '
        Me.cboEquipDateTanks.Location = New System.Drawing.Point(120, 20)
        Me.cboEquipDateTanks.Size = New System.Drawing.Size(150, 21)
        Me.cboEquipDateTanks.Name = "cboEquipDateTanks"
        Me.cboEquipDateTanks.TabIndex = 3
        Me.cboEquipDateTanks.DataSource = Me.m_bsEquipmentGasMeterLookup
        Me.cboEquipDateTanks.DisplayMember = "Date"
        Me.cboEquipDateTanks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblEquipDateTanks
        '
        Me.lblEquipDateTanks.Location = New System.Drawing.Point(8, 23)
        Me.lblEquipDateTanks.Size = New System.Drawing.Size(108, 17)
        Me.lblEquipDateTanks.Name = "lblEquipDateTanks"
        Me.lblEquipDateTanks.TabIndex = 4
        Me.lblEquipDateTanks.Text = "Date :"
        '
        'grpEquipPlunger
        '
        Me.grpEquipPlunger.Controls.Add(Me.Label454)
        Me.grpEquipPlunger.Controls.Add(Me.txtEquipPlunger)
        Me.grpEquipPlunger.Controls.Add(Me.Label455)
        Me.grpEquipPlunger.Controls.Add(Me.PlungerLubricatorMemoEdit)
        Me.grpEquipPlunger.Controls.Add(Me.Label456)
        Me.grpEquipPlunger.Controls.Add(Me.PlungerMemoEdit)
        Me.grpEquipPlunger.Controls.Add(Me.Label457)
        Me.grpEquipPlunger.Controls.Add(Me.PlungerBottomHoleAssemblyMemoEdit)
        Me.grpEquipPlunger.Controls.Add(Me.Label458)
        Me.grpEquipPlunger.Controls.Add(Me.PlungerMaintenanceMemoEdit)
        Me.grpEquipPlunger.Controls.Add(Me.Label459)
        Me.grpEquipPlunger.Controls.Add(Me.PlungerNotesMemoEdit)
        Me.grpEquipPlunger.Location = New System.Drawing.Point(559, 6)
        Me.grpEquipPlunger.Size = New System.Drawing.Size(864, 222)
        Me.grpEquipPlunger.Name = "grpEquipPlunger"
        Me.grpEquipPlunger.TabIndex = 2
        Me.grpEquipPlunger.Text = "Plunger"
        '
        'btnSavePlunger
        '
        Me.btnSavePlunger.Location = New System.Drawing.Point(381, 6)
        Me.btnSavePlunger.Size = New System.Drawing.Size(75, 24)
        Me.btnSavePlunger.Name = "btnSavePlunger"
        Me.btnSavePlunger.TabIndex = 3
        Me.btnSavePlunger.Text = "Save"
        Me.btnSavePlunger.UseVisualStyleBackColor = True
        '
        'btnDeletePlunger
        '
        Me.btnDeletePlunger.Location = New System.Drawing.Point(470, 6)
        Me.btnDeletePlunger.Size = New System.Drawing.Size(75, 24)
        Me.btnDeletePlunger.Name = "btnDeletePlunger"
        Me.btnDeletePlunger.TabIndex = 4
        Me.btnDeletePlunger.Text = "Delete"
        Me.btnDeletePlunger.UseVisualStyleBackColor = True
        '
        'txtEquipPlunger
        '
        Me.txtEquipPlunger.Location = New System.Drawing.Point(120, 20)
        Me.txtEquipPlunger.Size = New System.Drawing.Size(300, 60)
        Me.txtEquipPlunger.Name = "txtEquipPlunger"
        Me.txtEquipPlunger.TabIndex = 0
        Me.txtEquipPlunger.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPlunger, "PlungerController", True))
        '
        'PlungerLubricatorMemoEdit
        '
        Me.PlungerLubricatorMemoEdit.Location = New System.Drawing.Point(546, 20)
        Me.PlungerLubricatorMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.PlungerLubricatorMemoEdit.Name = "PlungerLubricatorMemoEdit"
        Me.PlungerLubricatorMemoEdit.TabIndex = 1
        Me.PlungerLubricatorMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPlunger, "PlungerLubricator", True))
        '
        'PlungerMemoEdit
        '
        Me.PlungerMemoEdit.Location = New System.Drawing.Point(120, 86)
        Me.PlungerMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.PlungerMemoEdit.Name = "PlungerMemoEdit"
        Me.PlungerMemoEdit.TabIndex = 2
        Me.PlungerMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPlunger, "Plunger", True))
        '
        'PlungerMaintenanceMemoEdit
        '
        Me.PlungerMaintenanceMemoEdit.Location = New System.Drawing.Point(120, 152)
        Me.PlungerMaintenanceMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.PlungerMaintenanceMemoEdit.Name = "PlungerMaintenanceMemoEdit"
        Me.PlungerMaintenanceMemoEdit.TabIndex = 3
        Me.PlungerMaintenanceMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPlunger, "PlungerMaintenance", True))
        '
        'PlungerNotesMemoEdit
        '
        Me.PlungerNotesMemoEdit.Location = New System.Drawing.Point(546, 152)
        Me.PlungerNotesMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.PlungerNotesMemoEdit.Name = "PlungerNotesMemoEdit"
        Me.PlungerNotesMemoEdit.TabIndex = 4
        Me.PlungerNotesMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPlunger, "PlungerNotes", True))
        '
        'PlungerBottomHoleAssemblyMemoEdit
        '
        Me.PlungerBottomHoleAssemblyMemoEdit.Location = New System.Drawing.Point(546, 86)
        Me.PlungerBottomHoleAssemblyMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.PlungerBottomHoleAssemblyMemoEdit.Name = "PlungerBottomHoleAssemblyMemoEdit"
        Me.PlungerBottomHoleAssemblyMemoEdit.TabIndex = 5
        Me.PlungerBottomHoleAssemblyMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPlunger, "PlungerBottomHoleAssembly", True))
        '
        'grpEquipPumpingUnitDriver
        '
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.Label443)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.cboEquipPumpingUnitDriverType)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.Label444)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.txtPumpingUnitDriverMake)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.Label445)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.txtPumpingUnitDriverModel)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.Label446)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.txtPumpingUnitDriverHP)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.Label447)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.txtPumpingUnitDriverMaxRPM)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.Label448)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.cboEquipPumpingUnitFuelBasis)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.Label449)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.txtPumpingUnitDriverFuelRate)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.Label450)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.dtpPumpingUnitDriverLastOilChange)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.Label451)
        Me.grpEquipPumpingUnitDriver.Controls.Add(Me.dtpPumpingUnitDriverLastOverhaul)
        Me.grpEquipPumpingUnitDriver.Location = New System.Drawing.Point(1037, 6)
        Me.grpEquipPumpingUnitDriver.Size = New System.Drawing.Size(484, 154)
        Me.grpEquipPumpingUnitDriver.Name = "grpEquipPumpingUnitDriver"
        Me.grpEquipPumpingUnitDriver.TabIndex = 6
        Me.grpEquipPumpingUnitDriver.Text = "Driver"
        '
        'txtPumpingUnitDriverFuelRate
        '
        Me.txtPumpingUnitDriverFuelRate.Location = New System.Drawing.Point(120, 98)
        Me.txtPumpingUnitDriverFuelRate.Size = New System.Drawing.Size(100, 20)
        Me.txtPumpingUnitDriverFuelRate.Name = "txtPumpingUnitDriverFuelRate"
        Me.txtPumpingUnitDriverFuelRate.TabIndex = 3
        Me.txtPumpingUnitDriverFuelRate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverFuelRate", True))
        '
        'txtPumpingUnitDriverMaxRPM
        '
        Me.txtPumpingUnitDriverMaxRPM.Location = New System.Drawing.Point(120, 72)
        Me.txtPumpingUnitDriverMaxRPM.Size = New System.Drawing.Size(100, 20)
        Me.txtPumpingUnitDriverMaxRPM.Name = "txtPumpingUnitDriverMaxRPM"
        Me.txtPumpingUnitDriverMaxRPM.TabIndex = 4
        Me.txtPumpingUnitDriverMaxRPM.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverMaxRPM", True))
        '
        'txtPumpingUnitDriverHP
        '
        Me.txtPumpingUnitDriverHP.Location = New System.Drawing.Point(346, 46)
        Me.txtPumpingUnitDriverHP.Size = New System.Drawing.Size(100, 20)
        Me.txtPumpingUnitDriverHP.Name = "txtPumpingUnitDriverHP"
        Me.txtPumpingUnitDriverHP.TabIndex = 5
        Me.txtPumpingUnitDriverHP.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverHP", True))
        '
        'txtPumpingUnitDriverModel
        '
        Me.txtPumpingUnitDriverModel.Location = New System.Drawing.Point(120, 46)
        Me.txtPumpingUnitDriverModel.Size = New System.Drawing.Size(100, 20)
        Me.txtPumpingUnitDriverModel.Name = "txtPumpingUnitDriverModel"
        Me.txtPumpingUnitDriverModel.TabIndex = 6
        Me.txtPumpingUnitDriverModel.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverModel", True))
        '
        'txtPumpingUnitDriverMake
        '
        Me.txtPumpingUnitDriverMake.Location = New System.Drawing.Point(366, 20)
        Me.txtPumpingUnitDriverMake.Size = New System.Drawing.Size(100, 20)
        Me.txtPumpingUnitDriverMake.Name = "txtPumpingUnitDriverMake"
        Me.txtPumpingUnitDriverMake.TabIndex = 7
        Me.txtPumpingUnitDriverMake.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverMake", True))
        '
        'cboEquipPumpingUnitDriverType
        '
        Me.cboEquipPumpingUnitDriverType.Location = New System.Drawing.Point(120, 20)
        Me.cboEquipPumpingUnitDriverType.Size = New System.Drawing.Size(120, 20)
        Me.cboEquipPumpingUnitDriverType.Name = "cboEquipPumpingUnitDriverType"
        Me.cboEquipPumpingUnitDriverType.TabIndex = 8
        Me.cboEquipPumpingUnitDriverType.Properties.Items.AddRange(New Object() {"ELECTRIC", "GAS"})
        Me.cboEquipPumpingUnitDriverType.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDriverType", True))
        '
        'txtPumpingUnitTubingSize
        '
        Me.txtPumpingUnitTubingSize.Location = New System.Drawing.Point(120, 98)
        Me.txtPumpingUnitTubingSize.Size = New System.Drawing.Size(100, 20)
        Me.txtPumpingUnitTubingSize.Name = "txtPumpingUnitTubingSize"
        Me.txtPumpingUnitTubingSize.TabIndex = 0
        Me.txtPumpingUnitTubingSize.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitTubingSize", True))
        '
        'm_tbDaily
        '
        Me.m_tbDaily.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpDailyGasMeter, Me.tpDailyTanks, Me.tpDailyWellhead, Me.tpDailyRunTickets, Me.tpDailyWaterHauls, Me.tpDailyWaterMeter, Me.tpDailyCompressor, Me.tpDailyPlunger, Me.tpDailyDehydrator, Me.tpDailyWelltest, Me.tpDailyStatus, Me.tpDailyOther})
        Me.m_tbDaily.SelectedTabPage = Me.tpDailyGasMeter
        Me.m_tbDaily.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_tbDaily.Size = New System.Drawing.Size(600, 400)
        Me.m_tbDaily.Name = "m_tbDaily"
        Me.m_tbDaily.TabIndex = 0
        '
        'tpDailyGasMeter
        '
        Me.tpDailyGasMeter.Controls.Add(Me.m_pnlGasMeter)
        Me.tpDailyGasMeter.Name = "tpDailyGasMeter"
        Me.tpDailyGasMeter.Text = "Gas Meter"
        '
        'tpDailyTanks
        '
        Me.tpDailyTanks.Controls.Add(Me.m_pnlDailyTanks)
        Me.tpDailyTanks.Name = "tpDailyTanks"
        Me.tpDailyTanks.Text = "Tanks"
        '
        'tpDailyWellhead
        '
        Me.tpDailyWellhead.Controls.Add(Me.m_pnlWellhead)
        Me.tpDailyWellhead.Name = "tpDailyWellhead"
        Me.tpDailyWellhead.Text = "Wellhead"
        '
        'tpDailyRunTickets
        '
        Me.tpDailyRunTickets.Controls.Add(Me.m_pnlRunTickets)
        Me.tpDailyRunTickets.Name = "tpDailyRunTickets"
        Me.tpDailyRunTickets.Text = "Run Tickets"
        '
        'tpDailyWaterHauls
        '
        Me.tpDailyWaterHauls.Controls.Add(Me.grpWaterHauls)
        Me.tpDailyWaterHauls.Controls.Add(Me.grpWaterHaulsTicket)
        Me.tpDailyWaterHauls.AutoScroll = True
        Me.tpDailyWaterHauls.Name = "tpDailyWaterHauls"
        Me.tpDailyWaterHauls.Text = "Water Hauls"
        '
        'tpDailyCompressor
        '
        Me.tpDailyCompressor.Controls.Add(Me.Label361)
        Me.tpDailyCompressor.Controls.Add(Me.txtInletSepPres)
        Me.tpDailyCompressor.Controls.Add(Me.Label362)
        Me.tpDailyCompressor.Controls.Add(Me.txtSuctionPres)
        Me.tpDailyCompressor.Controls.Add(Me.Label363)
        Me.tpDailyCompressor.Controls.Add(Me.txtSuctionTemp)
        Me.tpDailyCompressor.Controls.Add(Me.Label364)
        Me.tpDailyCompressor.Controls.Add(Me.txtInterstagePres1)
        Me.tpDailyCompressor.Controls.Add(Me.Label365)
        Me.tpDailyCompressor.Controls.Add(Me.txtInterstageTemp1)
        Me.tpDailyCompressor.Controls.Add(Me.Label366)
        Me.tpDailyCompressor.Controls.Add(Me.txtInterstagePres2)
        Me.tpDailyCompressor.Controls.Add(Me.Label367)
        Me.tpDailyCompressor.Controls.Add(Me.txtInterstageTemp2)
        Me.tpDailyCompressor.Controls.Add(Me.Label368)
        Me.tpDailyCompressor.Controls.Add(Me.txtDischargePres)
        Me.tpDailyCompressor.Controls.Add(Me.Label369)
        Me.tpDailyCompressor.Controls.Add(Me.txtDischargeTemp)
        Me.tpDailyCompressor.Controls.Add(Me.Label370)
        Me.tpDailyCompressor.Controls.Add(Me.txtCoolerOutletTemp)
        Me.tpDailyCompressor.Controls.Add(Me.Label371)
        Me.tpDailyCompressor.Controls.Add(Me.txtCompOilPress)
        Me.tpDailyCompressor.Controls.Add(Me.Label372)
        Me.tpDailyCompressor.Controls.Add(Me.txtCompFuel)
        Me.tpDailyCompressor.Controls.Add(Me.Label373)
        Me.tpDailyCompressor.Controls.Add(Me.txtMechDowntime)
        Me.tpDailyCompressor.Controls.Add(Me.Label374)
        Me.tpDailyCompressor.Controls.Add(Me.cboCompressorMechReasonDowntimeCode)
        Me.tpDailyCompressor.Controls.Add(Me.Label375)
        Me.tpDailyCompressor.Controls.Add(Me.txtCondDowntime)
        Me.tpDailyCompressor.Controls.Add(Me.Label376)
        Me.tpDailyCompressor.Controls.Add(Me.cboCompressorCondReasonDowntimeCode)
        Me.tpDailyCompressor.Controls.Add(Me.Label377)
        Me.tpDailyCompressor.Controls.Add(Me.txtCompressorComments)
        Me.tpDailyCompressor.Controls.Add(Me.btnCompAutofill)
        Me.tpDailyCompressor.Controls.Add(Me.grpDailyCompressorDriverInfo)
        Me.tpDailyCompressor.AutoScroll = True
        Me.tpDailyCompressor.Name = "tpDailyCompressor"
        Me.tpDailyCompressor.Text = "Compressor"
        '
        'tpDailyPlunger
        '
        Me.tpDailyPlunger.Controls.Add(Me.m_pnlPlunger)
        Me.tpDailyPlunger.Name = "tpDailyPlunger"
        Me.tpDailyPlunger.Text = "Plunger"
        '
        'tpDailyDehydrator
        '
        Me.tpDailyDehydrator.Controls.Add(Me.Label386)
        Me.tpDailyDehydrator.Controls.Add(Me.dtpDailyDehydTime)
        Me.tpDailyDehydrator.Controls.Add(Me.Label387)
        Me.tpDailyDehydrator.Controls.Add(Me.txtDailyDehydTowerPres)
        Me.tpDailyDehydrator.Controls.Add(Me.Label388)
        Me.tpDailyDehydrator.Controls.Add(Me.txtDailyDehydTowerTemp)
        Me.tpDailyDehydrator.Controls.Add(Me.Label389)
        Me.tpDailyDehydrator.Controls.Add(Me.txtDailyDehydAccumTemp)
        Me.tpDailyDehydrator.Controls.Add(Me.Label390)
        Me.tpDailyDehydrator.Controls.Add(Me.txtDailyDehydStillColTemp)
        Me.tpDailyDehydrator.Controls.Add(Me.Label391)
        Me.tpDailyDehydrator.Controls.Add(Me.txtDailyDehydReboilerTemp)
        Me.tpDailyDehydrator.Controls.Add(Me.Label392)
        Me.tpDailyDehydrator.Controls.Add(Me.txtDailyDehydAmbientTemp)
        Me.tpDailyDehydrator.Controls.Add(Me.Label393)
        Me.tpDailyDehydrator.Controls.Add(Me.txtDailyDehydPumpSPM)
        Me.tpDailyDehydrator.Controls.Add(Me.Label394)
        Me.tpDailyDehydrator.Controls.Add(Me.txtDailyDehydComments)
        Me.tpDailyDehydrator.AutoScroll = True
        Me.tpDailyDehydrator.Name = "tpDailyDehydrator"
        Me.tpDailyDehydrator.Text = "Dehydrator"
        '
        'tpDailyWelltest
        '
        Me.tpDailyWelltest.Controls.Add(Me.btnAddWelltest)
        Me.tpDailyWelltest.Controls.Add(Me.btnSaveWelltest)
        Me.tpDailyWelltest.Controls.Add(Me.btnDeleteWelltest)
        Me.tpDailyWelltest.Controls.Add(Me.grdWelltest)
        Me.tpDailyWelltest.Controls.Add(Me.Label248)
        Me.tpDailyWelltest.Controls.Add(Me.lblWelltestDate)
        Me.tpDailyWelltest.Controls.Add(Me.chkNotForAllocation)
        Me.tpDailyWelltest.Controls.Add(Me.Label249)
        Me.tpDailyWelltest.Controls.Add(Me.txtHours)
        Me.tpDailyWelltest.Controls.Add(Me.Label251)
        Me.tpDailyWelltest.Controls.Add(Me.txtTotalFluid)
        Me.tpDailyWelltest.Controls.Add(Me.Label252)
        Me.tpDailyWelltest.Controls.Add(Me.txtOilCut)
        Me.tpDailyWelltest.Controls.Add(Me.Label253)
        Me.tpDailyWelltest.Controls.Add(Me.txtBo)
        Me.tpDailyWelltest.Controls.Add(Me.Label395)
        Me.tpDailyWelltest.Controls.Add(Me.txtBw)
        Me.tpDailyWelltest.Controls.Add(Me.Label396)
        Me.tpDailyWelltest.Controls.Add(Me.lblBopd)
        Me.tpDailyWelltest.Controls.Add(Me.Label397)
        Me.tpDailyWelltest.Controls.Add(Me.lblBwpd)
        Me.tpDailyWelltest.Controls.Add(Me.Label398)
        Me.tpDailyWelltest.Controls.Add(Me.cboWelltestMeterType)
        Me.tpDailyWelltest.Controls.Add(Me.Label399)
        Me.tpDailyWelltest.Controls.Add(Me.txtLP)
        Me.tpDailyWelltest.Controls.Add(Me.Label400)
        Me.tpDailyWelltest.Controls.Add(Me.txtDiff)
        Me.tpDailyWelltest.Controls.Add(Me.Label401)
        Me.tpDailyWelltest.Controls.Add(Me.txtCoeff)
        Me.tpDailyWelltest.Controls.Add(Me.Label402)
        Me.tpDailyWelltest.Controls.Add(Me.txtGasTemp)
        Me.tpDailyWelltest.Controls.Add(Me.Label403)
        Me.tpDailyWelltest.Controls.Add(Me.txtMcfd)
        Me.tpDailyWelltest.Controls.Add(Me.Label404)
        Me.tpDailyWelltest.Controls.Add(Me.lblMcfd)
        Me.tpDailyWelltest.Controls.Add(Me.Label405)
        Me.tpDailyWelltest.Controls.Add(Me.txtFluidLevel)
        Me.tpDailyWelltest.Controls.Add(Me.Label406)
        Me.tpDailyWelltest.Controls.Add(Me.txtJtFluid)
        Me.tpDailyWelltest.Controls.Add(Me.Label407)
        Me.tpDailyWelltest.Controls.Add(Me.txtTotalJoints)
        Me.tpDailyWelltest.Controls.Add(Me.Label408)
        Me.tpDailyWelltest.Controls.Add(Me.txtPumpDepth2)
        Me.tpDailyWelltest.Controls.Add(Me.Label409)
        Me.tpDailyWelltest.Controls.Add(Me.txtPumpSub)
        Me.tpDailyWelltest.Controls.Add(Me.btnCalcPumpEfficiencyWelltest)
        Me.tpDailyWelltest.Controls.Add(Me.Label410)
        Me.tpDailyWelltest.Controls.Add(Me.lblPumpEfficiency)
        Me.tpDailyWelltest.Controls.Add(Me.Label411)
        Me.tpDailyWelltest.Controls.Add(Me.txtWelltestComments)
        Me.tpDailyWelltest.AutoScroll = True
        Me.tpDailyWelltest.Name = "tpDailyWelltest"
        Me.tpDailyWelltest.Text = "Welltest"
        '
        'tpDailyStatus
        '
        Me.tpDailyStatus.Controls.Add(Me.btnAddStatus)
        Me.tpDailyStatus.Controls.Add(Me.btnSaveStatus)
        Me.tpDailyStatus.Controls.Add(Me.btnDeleteStatus)
        Me.tpDailyStatus.Controls.Add(Me.grdStatus)
        Me.tpDailyStatus.Controls.Add(Me.Label412)
        Me.tpDailyStatus.Controls.Add(Me.cboStatusStatus)
        Me.tpDailyStatus.Controls.Add(Me.Label413)
        Me.tpDailyStatus.Controls.Add(Me.cboStatusProdMethod)
        Me.tpDailyStatus.Controls.Add(Me.Label414)
        Me.tpDailyStatus.Controls.Add(Me.txtStatusTbgPres)
        Me.tpDailyStatus.Controls.Add(Me.Label415)
        Me.tpDailyStatus.Controls.Add(Me.txtStatusCsgPres)
        Me.tpDailyStatus.Controls.Add(Me.Label416)
        Me.tpDailyStatus.Controls.Add(Me.txtStatusChoke)
        Me.tpDailyStatus.Controls.Add(Me.Label417)
        Me.tpDailyStatus.Controls.Add(Me.txtStatusSiPres)
        Me.tpDailyStatus.Controls.Add(Me.Label418)
        Me.tpDailyStatus.Controls.Add(Me.txtStatusSIHours)
        Me.tpDailyStatus.Controls.Add(Me.Label419)
        Me.tpDailyStatus.Controls.Add(Me.txtStatusDownTime)
        Me.tpDailyStatus.Controls.Add(Me.lblStatusDowntimeReason1)
        Me.tpDailyStatus.Controls.Add(Me.cboStatusReason1)
        Me.tpDailyStatus.Controls.Add(Me.lblStatusDowntimeReason2)
        Me.tpDailyStatus.Controls.Add(Me.cboStatusReason2)
        Me.tpDailyStatus.Controls.Add(Me.lblStatusBHP)
        Me.tpDailyStatus.Controls.Add(Me.txtStatusBHP)
        Me.tpDailyStatus.Controls.Add(Me.Label420)
        Me.tpDailyStatus.Controls.Add(Me.txtStatusComment)
        Me.tpDailyStatus.Controls.Add(Me.btnStatusClearCommentsAndReasons)
        Me.tpDailyStatus.AutoScroll = True
        Me.tpDailyStatus.Name = "tpDailyStatus"
        Me.tpDailyStatus.Text = "Status"
        '
        'tpDailyOther
        '
        Me.tpDailyOther.Controls.Add(Me.grpDailyOtherDaily)
        Me.tpDailyOther.Controls.Add(Me.grpDailyOtherMonthly)
        Me.tpDailyOther.AutoScroll = True
        Me.tpDailyOther.Name = "tpDailyOther"
        Me.tpDailyOther.Text = "Other"
        '
        'm_tbLease
        '
        Me.m_tbLease.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpInformation, Me.tpLeaseNotes})
        Me.m_tbLease.SelectedTabPage = Me.tpInformation
        Me.m_tbLease.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_tbLease.Size = New System.Drawing.Size(600, 400)
        Me.m_tbLease.Name = "m_tbLease"
        Me.m_tbLease.TabIndex = 0
        '
        'tpInformation
        '
        Me.tpInformation.Controls.Add(Me.grdLease)
        Me.tpInformation.Name = "tpInformation"
        Me.tpInformation.Text = "Information"
        '
        'tpLeaseNotes
        '
        Me.tpLeaseNotes.Controls.Add(Me.txtLeaseNotes)
        Me.tpLeaseNotes.Name = "tpLeaseNotes"
        Me.tpLeaseNotes.Text = "Lease Notes"
        '
        'm_tbEquipment
        '
        Me.m_tbEquipment.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpEquipDataCollected, Me.tpEquipGasMeter, Me.tpEquipTanks, Me.tpEquipPumpingUnit, Me.tpEquipPlunger, Me.tpEquipCompressor, Me.tpEquipSubPump, Me.tpEquipWell, Me.tpEquipNotes, Me.tpEquipOther})
        Me.m_tbEquipment.SelectedTabPage = Me.tpEquipDataCollected
        Me.m_tbEquipment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_tbEquipment.Size = New System.Drawing.Size(600, 400)
        Me.m_tbEquipment.Name = "m_tbEquipment"
        Me.m_tbEquipment.TabIndex = 0
        '
        'tpEquipDataCollected
        '
        Me.tpEquipDataCollected.Controls.Add(Me.pnlEquipDataCollected)
        Me.tpEquipDataCollected.Name = "tpEquipDataCollected"
        Me.tpEquipDataCollected.Text = "Data Collected"
        '
        'tpEquipGasMeter
        '
        Me.tpEquipGasMeter.Controls.Add(Me.lblEquipDateGasMeter)
        Me.tpEquipGasMeter.Controls.Add(Me.cboEquipDateGasMeter)
        Me.tpEquipGasMeter.Controls.Add(Me.btnAddGasMeter)
        Me.tpEquipGasMeter.Controls.Add(Me.btnSaveGasMeter)
        Me.tpEquipGasMeter.Controls.Add(Me.LabelControl2)
        Me.tpEquipGasMeter.Controls.Add(Me.cboEquipGasMeterType)
        Me.tpEquipGasMeter.Controls.Add(Me.LabelControl3)
        Me.tpEquipGasMeter.Controls.Add(Me.cboEquipGasMeterTapType)
        Me.tpEquipGasMeter.Controls.Add(Me.LabelControl4)
        Me.tpEquipGasMeter.Controls.Add(Me.txtEquipGasMeterMeterNo)
        Me.tpEquipGasMeter.Controls.Add(Me.LabelControl5)
        Me.tpEquipGasMeter.Controls.Add(Me.txtEquipGasMeterCoefficient)
        Me.tpEquipGasMeter.Controls.Add(Me.chkEquipGasMeterCalcCoef)
        Me.tpEquipGasMeter.Controls.Add(Me.LabelControl6)
        Me.tpEquipGasMeter.Controls.Add(Me.txtEquipGasMeterPlateSize)
        Me.tpEquipGasMeter.Controls.Add(Me.LabelControl7)
        Me.tpEquipGasMeter.Controls.Add(Me.txtEquipGasMeterTubeDia)
        Me.tpEquipGasMeter.Controls.Add(Me.lblEquipGasMeterPresBase)
        Me.tpEquipGasMeter.Controls.Add(Me.txtEquipGasMeterPresBase)
        Me.tpEquipGasMeter.Controls.Add(Me.lblEquipGasMeterTempBase)
        Me.tpEquipGasMeter.Controls.Add(Me.txtEquipGasMeterTempBase)
        Me.tpEquipGasMeter.Controls.Add(Me.LabelControl8)
        Me.tpEquipGasMeter.Controls.Add(Me.txtEquipGasMeterPatmAdd)
        Me.tpEquipGasMeter.Controls.Add(Me.LabelControl9)
        Me.tpEquipGasMeter.Controls.Add(Me.txtEquipGasMeterLPRange)
        Me.tpEquipGasMeter.Controls.Add(Me.LabelControl10)
        Me.tpEquipGasMeter.Controls.Add(Me.txtEquipGasMeterDiffRange)
        Me.tpEquipGasMeter.Controls.Add(Me.Label1)
        Me.tpEquipGasMeter.Controls.Add(Me.txtEquipGasMeterBTUFactor)
        Me.tpEquipGasMeter.Controls.Add(Me.lblEquipGasMeterCalcType)
        Me.tpEquipGasMeter.Controls.Add(Me.cboEquipGasMeterCalcType)
        Me.tpEquipGasMeter.Controls.Add(Me.chkEquipGasMeterShowSpot)
        Me.tpEquipGasMeter.Controls.Add(Me.chkEquipGasMeterShowScada)
        Me.tpEquipGasMeter.Controls.Add(Me.lblEquipGasMeterNote)
        Me.tpEquipGasMeter.Controls.Add(Me.grpGasProp)
        Me.tpEquipGasMeter.Controls.Add(Me.grpGasMeterFlowCond)
        Me.tpEquipGasMeter.Controls.Add(Me.grpEquipGasMeter2)
        Me.tpEquipGasMeter.Controls.Add(Me.grpEquipGasMeter3)
        Me.tpEquipGasMeter.Controls.Add(Me.Label103)
        Me.tpEquipGasMeter.Controls.Add(Me.rtfEquipGasMeterHelp)
        Me.tpEquipGasMeter.Controls.Add(Me.Label23)
        Me.tpEquipGasMeter.Controls.Add(Me.Label108)
        Me.tpEquipGasMeter.Controls.Add(Me.Label111)
        Me.tpEquipGasMeter.Controls.Add(Me.Label106)
        Me.tpEquipGasMeter.Controls.Add(Me.Label204)
        Me.tpEquipGasMeter.Controls.Add(Me.Label205)
        Me.tpEquipGasMeter.Controls.Add(Me.Label211)
        Me.tpEquipGasMeter.AutoScroll = True
        Me.tpEquipGasMeter.Name = "tpEquipGasMeter"
        Me.tpEquipGasMeter.Text = "Gas Meter"
        '
        'tpEquipTanks
        '
        Me.tpEquipTanks.Controls.Add(Me.pnlEquipTanks)
        Me.tpEquipTanks.Name = "tpEquipTanks"
        Me.tpEquipTanks.Text = "Tanks"
        '
        'tpEquipOther
        '
        Me.tpEquipOther.Controls.Add(Me.pnlEquipOther)
        Me.tpEquipOther.Name = "tpEquipOther"
        Me.tpEquipOther.Text = "Other"
        '
        'm_pnlGasMeter
        '
        Me.m_pnlGasMeter.Controls.Add(Me.grpGasMeter)
        Me.m_pnlGasMeter.Controls.Add(Me.grpGasMeter2)
        Me.m_pnlGasMeter.Controls.Add(Me.grpGasMeter3)
        Me.m_pnlGasMeter.Controls.Add(Me.grpScada)
        Me.m_pnlGasMeter.Controls.Add(Me.lblHelp)
        Me.m_pnlGasMeter.Controls.Add(Me.rtfDailyGasMeterHelp)
        Me.m_pnlGasMeter.AutoScroll = True
        Me.m_pnlGasMeter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_pnlGasMeter.Size = New System.Drawing.Size(1042, 435)
        Me.m_pnlGasMeter.Name = "m_pnlGasMeter"
        Me.m_pnlGasMeter.TabIndex = 0
        '
        'grpGasMeter
        '
        Me.grpGasMeter.Controls.Add(Me.lblDailyGasMeterLinePressure)
        Me.grpGasMeter.Controls.Add(Me.lblDailyGasMeterDifferential)
        Me.grpGasMeter.Controls.Add(Me.Label93)
        Me.grpGasMeter.Controls.Add(Me.pnlDailyGasMeterDisplacement)
        Me.grpGasMeter.Controls.Add(Me.pnlDailyGasMeterRoots)
        Me.grpGasMeter.Controls.Add(Me.pnlDailyGasMeter)
        Me.grpGasMeter.Controls.Add(Me.Label277)
        Me.grpGasMeter.Controls.Add(Me.m_lblDailyGasMeterChartType)
        Me.grpGasMeter.Controls.Add(Me.Label308)
        Me.grpGasMeter.Controls.Add(Me.m_lblDailyGasMeterCoefficient)
        Me.grpGasMeter.Controls.Add(Me.Label309)
        Me.grpGasMeter.Controls.Add(Me.m_lblDailyGasMeterPlateSize)
        Me.grpGasMeter.Controls.Add(Me.Label310)
        Me.grpGasMeter.Controls.Add(Me.m_txtDailyGasMeterMcfdFlow)
        Me.grpGasMeter.Controls.Add(Me.chkCalcGas)
        Me.grpGasMeter.Controls.Add(Me.lblSpotMcfd)
        Me.grpGasMeter.Controls.Add(Me.m_txtDailyGasMeterSpotMcfdFlow)
        Me.grpGasMeter.Controls.Add(Me.lblDailyGasMeterSalesTime2)
        Me.grpGasMeter.Controls.Add(Me.lblDailyGasMeterSalesTime)
        Me.grpGasMeter.Controls.Add(Me.lblDailyGasMeterDowntime2)
        Me.grpGasMeter.Controls.Add(Me.lblDailyGasMeterDowntime)
        Me.grpGasMeter.Controls.Add(Me.lblDailyGasMeterDowntimeNote)
        Me.grpGasMeter.Location = New System.Drawing.Point(6, 6)
        Me.grpGasMeter.Size = New System.Drawing.Size(540, 198)
        Me.grpGasMeter.Name = "grpGasMeter"
        Me.grpGasMeter.TabIndex = 4
        Me.grpGasMeter.Text = "Gas Meter #1"
        '
        'm_txtDailyGasMeterMcfdFlow
        '
        Me.m_txtDailyGasMeterMcfdFlow.Location = New System.Drawing.Point(107, 100)
        Me.m_txtDailyGasMeterMcfdFlow.Size = New System.Drawing.Size(80, 20)
        Me.m_txtDailyGasMeterMcfdFlow.Name = "m_txtDailyGasMeterMcfdFlow"
        Me.m_txtDailyGasMeterMcfdFlow.TabIndex = 11
        Me.m_txtDailyGasMeterMcfdFlow.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasMeter1Rate", True))
        '
        'm_txtDailyGasMeterCum
        '
        Me.m_txtDailyGasMeterCum.Location = New System.Drawing.Point(98, 0)
        Me.m_txtDailyGasMeterCum.Size = New System.Drawing.Size(100, 20)
        Me.m_txtDailyGasMeterCum.Name = "m_txtDailyGasMeterCum"
        Me.m_txtDailyGasMeterCum.TabIndex = 0
        Me.m_txtDailyGasMeterCum.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasCum", True))
        '
        'm_txtDailyGasMeterPriorCum
        '
        Me.m_txtDailyGasMeterPriorCum.Location = New System.Drawing.Point(98, 21)
        Me.m_txtDailyGasMeterPriorCum.Size = New System.Drawing.Size(100, 20)
        Me.m_txtDailyGasMeterPriorCum.Name = "m_txtDailyGasMeterPriorCum"
        Me.m_txtDailyGasMeterPriorCum.TabIndex = 1
        '
        'm_lblDailyGasMeterChartType
        '
        Me.m_lblDailyGasMeterChartType.Location = New System.Drawing.Point(358, 23)
        Me.m_lblDailyGasMeterChartType.Size = New System.Drawing.Size(90, 17)
        Me.m_lblDailyGasMeterChartType.Name = "m_lblDailyGasMeterChartType"
        Me.m_lblDailyGasMeterChartType.TabIndex = 12
        Me.m_lblDailyGasMeterChartType.Text = ""
        Me.m_lblDailyGasMeterChartType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.m_lblDailyGasMeterChartType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailySummary, "GasChartType", True))
        '
        'm_lblDailyGasMeterPriorCumCaption
        '
        Me.m_lblDailyGasMeterPriorCumCaption.Location = New System.Drawing.Point(0, 24)
        Me.m_lblDailyGasMeterPriorCumCaption.Size = New System.Drawing.Size(95, 17)
        Me.m_lblDailyGasMeterPriorCumCaption.Name = "m_lblDailyGasMeterPriorCumCaption"
        Me.m_lblDailyGasMeterPriorCumCaption.TabIndex = 2
        Me.m_lblDailyGasMeterPriorCumCaption.Text = "Prior Cum :"
        '
        'm_lblDailyGasMeterCumCaption
        '
        Me.m_lblDailyGasMeterCumCaption.Location = New System.Drawing.Point(0, 3)
        Me.m_lblDailyGasMeterCumCaption.Size = New System.Drawing.Size(95, 17)
        Me.m_lblDailyGasMeterCumCaption.Name = "m_lblDailyGasMeterCumCaption"
        Me.m_lblDailyGasMeterCumCaption.TabIndex = 3
        Me.m_lblDailyGasMeterCumCaption.Text = "Current Cum :"
        '
        'm_txtDailyGasMeterTemperature
        '
        Me.m_txtDailyGasMeterTemperature.Location = New System.Drawing.Point(0, 42)
        Me.m_txtDailyGasMeterTemperature.Size = New System.Drawing.Size(80, 20)
        Me.m_txtDailyGasMeterTemperature.Name = "m_txtDailyGasMeterTemperature"
        Me.m_txtDailyGasMeterTemperature.TabIndex = 2
        Me.m_txtDailyGasMeterTemperature.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasTemperature", True))
        '
        'm_txtDailyGasMeterDifferential
        '
        Me.m_txtDailyGasMeterDifferential.Location = New System.Drawing.Point(0, 21)
        Me.m_txtDailyGasMeterDifferential.Size = New System.Drawing.Size(80, 20)
        Me.m_txtDailyGasMeterDifferential.Name = "m_txtDailyGasMeterDifferential"
        Me.m_txtDailyGasMeterDifferential.TabIndex = 3
        Me.m_txtDailyGasMeterDifferential.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasDifferential", True))
        '
        'm_txtDailyGasMeterLinePressure
        '
        Me.m_txtDailyGasMeterLinePressure.Location = New System.Drawing.Point(0, 0)
        Me.m_txtDailyGasMeterLinePressure.Size = New System.Drawing.Size(80, 20)
        Me.m_txtDailyGasMeterLinePressure.Name = "m_txtDailyGasMeterLinePressure"
        Me.m_txtDailyGasMeterLinePressure.TabIndex = 4
        Me.m_txtDailyGasMeterLinePressure.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "LinePressure", True))
        '
        'm_lblDailyGasMeterPlateSize
        '
        Me.m_lblDailyGasMeterPlateSize.Location = New System.Drawing.Point(358, 65)
        Me.m_lblDailyGasMeterPlateSize.Size = New System.Drawing.Size(90, 17)
        Me.m_lblDailyGasMeterPlateSize.Name = "m_lblDailyGasMeterPlateSize"
        Me.m_lblDailyGasMeterPlateSize.TabIndex = 13
        Me.m_lblDailyGasMeterPlateSize.Text = ""
        Me.m_lblDailyGasMeterPlateSize.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.m_lblDailyGasMeterPlateSize.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailySummary, "GasPlateSize", True))
        '
        'm_lblDailyGasMeterCoefficient
        '
        Me.m_lblDailyGasMeterCoefficient.Location = New System.Drawing.Point(358, 44)
        Me.m_lblDailyGasMeterCoefficient.Size = New System.Drawing.Size(90, 17)
        Me.m_lblDailyGasMeterCoefficient.Name = "m_lblDailyGasMeterCoefficient"
        Me.m_lblDailyGasMeterCoefficient.TabIndex = 14
        Me.m_lblDailyGasMeterCoefficient.Text = ""
        Me.m_lblDailyGasMeterCoefficient.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.m_lblDailyGasMeterCoefficient.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailySummary, "GasCoefficient", True))
        '
        'm_tbMain
        '
        Me.m_tbMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpMainDaily, Me.tpMainLeases, Me.tpMainEquipment, Me.tpMainReports, Me.tpMainNotes, Me.tpMainPumper, Me.tpMainCompany})
        Me.m_tbMain.SelectedTabPage = Me.tpMainDaily
        Me.m_tbMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_tbMain.Size = New System.Drawing.Size(600, 400)
        Me.m_tbMain.Name = "m_tbMain"
        Me.m_tbMain.TabIndex = 0
        '
        'tpMainDaily
        '
        Me.tpMainDaily.Controls.Add(Me.m_tbDaily)
        Me.tpMainDaily.Controls.Add(Me.grdDaily)
        Me.tpMainDaily.Name = "tpMainDaily"
        Me.tpMainDaily.Text = "Daily"
        '
        'tpMainLeases
        '
        Me.tpMainLeases.Controls.Add(Me.m_tbLease)
        Me.tpMainLeases.Controls.Add(Me.pnlLeaseButtons)
        Me.tpMainLeases.Name = "tpMainLeases"
        Me.tpMainLeases.Text = "Leases"
        '
        'tpMainEquipment
        '
        Me.tpMainEquipment.Controls.Add(Me.m_tbEquipment)
        Me.tpMainEquipment.Name = "tpMainEquipment"
        Me.tpMainEquipment.Text = "Equipment"
        '
        'tpMainReports
        '
        Me.tpMainReports.Controls.Add(Me.m_pnlReports)
        Me.tpMainReports.Name = "tpMainReports"
        Me.tpMainReports.Text = "Reports"
        '
        'tpMainNotes
        '
        Me.tpMainNotes.Controls.Add(Me.m_pnlGeneralNotes)
        Me.tpMainNotes.Name = "tpMainNotes"
        Me.tpMainNotes.Text = "Notes"
        '
        'tpMainPumper
        '
        Me.tpMainPumper.Controls.Add(Me.m_pnlOptionsPumper)
        Me.tpMainPumper.Name = "tpMainPumper"
        Me.tpMainPumper.Text = "Pumper"
        '
        'tpMainCompany
        '
        Me.tpMainCompany.Controls.Add(Me.m_pnlCompany)
        Me.tpMainCompany.Name = "tpMainCompany"
        Me.tpMainCompany.Text = "Company"
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblLeaseOrWell)
        Me.pnlHeader.Controls.Add(Me.cboLeaseSummary)
        Me.pnlHeader.Controls.Add(Me.btnLeasesOrWells)
        Me.pnlHeader.Controls.Add(Me.btnAllWells)
        Me.pnlHeader.Controls.Add(Me.m_lbBeginDate)
        Me.pnlHeader.Controls.Add(Me.m_dtpBeginDate)
        Me.pnlHeader.Controls.Add(Me.m_lbEndDate)
        Me.pnlHeader.Controls.Add(Me.m_dtpEndDate)
        Me.pnlHeader.Controls.Add(Me.btnPrevious)
        Me.pnlHeader.Controls.Add(Me.btnNext)
        Me.pnlHeader.Controls.Add(Me.lblOil)
        Me.pnlHeader.Controls.Add(Me.lblWater)
        Me.pnlHeader.Controls.Add(Me.lblValidation)
        Me.pnlHeader.Controls.Add(Me.lblVersion)
        Me.pnlHeader.Controls.Add(Me.btnOptions)
        Me.pnlHeader.Controls.Add(Me.Label56)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Size = New System.Drawing.Size(1100, 34)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.TabIndex = 1
        '
        'lblLeaseOrWell
        '
        Me.lblLeaseOrWell.Location = New System.Drawing.Point(6, 9)
        Me.lblLeaseOrWell.Size = New System.Drawing.Size(48, 17)
        Me.lblLeaseOrWell.Name = "lblLeaseOrWell"
        Me.lblLeaseOrWell.TabIndex = 12
        Me.lblLeaseOrWell.Text = "Lease:"
        '
        'lblVersion
        '
        Me.lblVersion.Location = New System.Drawing.Point(912, 2)
        Me.lblVersion.Size = New System.Drawing.Size(90, 30)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.TabIndex = 13
        Me.lblVersion.Text = ""
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(756, 4)
        Me.btnNext.Size = New System.Drawing.Size(30, 24)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.TabIndex = 14
        Me.btnNext.Text = ">"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(724, 4)
        Me.btnPrevious.Size = New System.Drawing.Size(30, 24)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.TabIndex = 15
        Me.btnPrevious.Text = "<"
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'grdDaily
        '
        Me.grdDaily.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grdDaily.Location = New System.Drawing.Point(0, 0)
        Me.grdDaily.Size = New System.Drawing.Size(700, 230)
        Me.grdDaily.Name = "grdDaily"
        Me.grdDaily.TabIndex = 1
        Me.grdDaily.DataSource = Me.m_bsDailySummary
        Me.grdDaily.MainView = Me.gvDaily
        Me.grdDaily.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDaily})
        '
        'imlValidation
        '
        Me.imlValidation.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imlValidation.ImageSize = New System.Drawing.Size(16, 16)
        Me.imlValidation.TransparentColor = System.Drawing.Color.Transparent
        '
        'tsSendRoute
        '
        Me.tsSendRoute.Name = "tsSendRoute"
        Me.tsSendRoute.Text = "Send Route"
        Me.tsSendRoute.Size = New System.Drawing.Size(229, 22)
        '
        'tsRetrieveRoute
        '
        Me.tsRetrieveRoute.Name = "tsRetrieveRoute"
        Me.tsRetrieveRoute.Text = "Retrieve Route"
        Me.tsRetrieveRoute.Size = New System.Drawing.Size(229, 22)
        '
        'tsChangeRoute
        '
        Me.tsChangeRoute.Name = "tsChangeRoute"
        Me.tsChangeRoute.Text = "Change Route"
        Me.tsChangeRoute.Size = New System.Drawing.Size(229, 22)
        '
        'tsCreateRoute
        '
        Me.tsCreateRoute.Name = "tsCreateRoute"
        Me.tsCreateRoute.Text = "Create Route"
        Me.tsCreateRoute.Size = New System.Drawing.Size(229, 22)
        '
        'tsTransferLeases
        '
        Me.tsTransferLeases.Name = "tsTransferLeases"
        Me.tsTransferLeases.Text = "Transfer Leases"
        Me.tsTransferLeases.Size = New System.Drawing.Size(229, 22)
        '
        'tsBackup
        '
        Me.tsBackup.Name = "tsBackup"
        Me.tsBackup.Text = "Backup"
        Me.tsBackup.Size = New System.Drawing.Size(229, 22)
        '
        'tsRestore
        '
        Me.tsRestore.Name = "tsRestore"
        Me.tsRestore.Text = "Restore"
        Me.tsRestore.Size = New System.Drawing.Size(229, 22)
        '
        'tsDatabaseMaintenance
        '
        Me.tsDatabaseMaintenance.Name = "tsDatabaseMaintenance"
        Me.tsDatabaseMaintenance.Text = "Database Maintenance"
        Me.tsDatabaseMaintenance.Size = New System.Drawing.Size(229, 22)
        '
        'tsRollOff
        '
        Me.tsRollOff.Name = "tsRollOff"
        Me.tsRollOff.Text = "Roll Off Old Data"
        Me.tsRollOff.Size = New System.Drawing.Size(229, 22)
        '
        'tsLoadSCADA
        '
        Me.tsLoadSCADA.Name = "tsLoadSCADA"
        Me.tsLoadSCADA.Text = "Load SCADA"
        Me.tsLoadSCADA.Size = New System.Drawing.Size(229, 22)
        '
        'tsChangePropertyNumber
        '
        Me.tsChangePropertyNumber.Name = "tsChangePropertyNumber"
        Me.tsChangePropertyNumber.Text = "Change Property Number"
        Me.tsChangePropertyNumber.Size = New System.Drawing.Size(229, 22)
        '
        'tsChangePumperNumber
        '
        Me.tsChangePumperNumber.Name = "tsChangePumperNumber"
        Me.tsChangePumperNumber.Text = "Change Pumper Number"
        Me.tsChangePumperNumber.Size = New System.Drawing.Size(229, 22)
        '
        'tsChangeCompanyName
        '
        Me.tsChangeCompanyName.Name = "tsChangeCompanyName"
        Me.tsChangeCompanyName.Text = "Change Company Name"
        Me.tsChangeCompanyName.Size = New System.Drawing.Size(229, 22)
        '
        'tsSettings
        '
        Me.tsSettings.Name = "tsSettings"
        Me.tsSettings.Text = "Settings"
        Me.tsSettings.Size = New System.Drawing.Size(229, 22)
        '
        'tsCheckForEquipRecords
        '
        Me.tsCheckForEquipRecords.Name = "tsCheckForEquipRecords"
        Me.tsCheckForEquipRecords.Text = "Check for Equipment Records"
        Me.tsCheckForEquipRecords.Size = New System.Drawing.Size(229, 22)
        '
        'tsSetDateForTesting
        '
        Me.tsSetDateForTesting.Name = "tsSetDateForTesting"
        Me.tsSetDateForTesting.Text = "Set Date for Testing"
        Me.tsSetDateForTesting.Size = New System.Drawing.Size(229, 22)
        '
        'tsCheckForUpdates
        '
        Me.tsCheckForUpdates.Name = "tsCheckForUpdates"
        Me.tsCheckForUpdates.Text = "Check for Updates"
        Me.tsCheckForUpdates.Size = New System.Drawing.Size(229, 22)
        '
        'tsHelp
        '
        Me.tsHelp.Name = "tsHelp"
        Me.tsHelp.Text = "Help"
        Me.tsHelp.Size = New System.Drawing.Size(229, 22)
        '
        'tsShortcutKeys
        '
        Me.tsShortcutKeys.Name = "tsShortcutKeys"
        Me.tsShortcutKeys.Text = "Shortcut Keys"
        Me.tsShortcutKeys.Size = New System.Drawing.Size(229, 22)
        '
        'tsTechnicalSupportInfo
        '
        Me.tsTechnicalSupportInfo.Name = "tsTechnicalSupportInfo"
        Me.tsTechnicalSupportInfo.Text = "Technical Support Info"
        Me.tsTechnicalSupportInfo.Size = New System.Drawing.Size(229, 22)
        '
        'tsRemoteSupport
        '
        Me.tsRemoteSupport.Name = "tsRemoteSupport"
        Me.tsRemoteSupport.Text = "Remote Support"
        Me.tsRemoteSupport.Size = New System.Drawing.Size(229, 22)
        '
        'tsTeamViewer
        '
        Me.tsTeamViewer.Name = "tsTeamViewer"
        Me.tsTeamViewer.Text = "TeamViewer"
        Me.tsTeamViewer.Size = New System.Drawing.Size(229, 22)
        '
        'tsSupremo
        '
        Me.tsSupremo.Name = "tsSupremo"
        Me.tsSupremo.Text = "Supremo"
        Me.tsSupremo.Size = New System.Drawing.Size(229, 22)
        '
        'tsAbout
        '
        Me.tsAbout.Name = "tsAbout"
        Me.tsAbout.Text = "About"
        Me.tsAbout.Size = New System.Drawing.Size(229, 22)
        '
        'colDate
        '
        Me.colDate.Name = "colDate"
        Me.colDate.Caption = "Date"
        Me.colDate.DisplayFormat.FormatString = "MM/dd"
        Me.colDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colDate.FieldName = "Date"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        Me.colDate.Width = 58
        '
        'colGasProduction
        '
        Me.colGasProduction.Name = "colGasProduction"
        Me.colGasProduction.Caption = "Gas"
        Me.colGasProduction.DisplayFormat.FormatString = "n0"
        Me.colGasProduction.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasProduction.FieldName = "GasProduction"
        Me.colGasProduction.GroupFormat.FormatString = "n0"
        Me.colGasProduction.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGasProduction.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GasProduction", "{0:n0}")})
        Me.colGasProduction.Visible = True
        Me.colGasProduction.VisibleIndex = 1
        Me.colGasProduction.Width = 57
        '
        'colOilProduction
        '
        Me.colOilProduction.Name = "colOilProduction"
        Me.colOilProduction.Caption = "Oil"
        Me.colOilProduction.DisplayFormat.FormatString = "n1"
        Me.colOilProduction.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOilProduction.FieldName = "OilProduction"
        Me.colOilProduction.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OilProduction", "{0:n1}")})
        Me.colOilProduction.Visible = True
        Me.colOilProduction.VisibleIndex = 2
        Me.colOilProduction.Width = 50
        '
        'colWaterProduction
        '
        Me.colWaterProduction.Name = "colWaterProduction"
        Me.colWaterProduction.Caption = "Wtr"
        Me.colWaterProduction.DisplayFormat.FormatString = "n0"
        Me.colWaterProduction.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWaterProduction.FieldName = "WaterProduction"
        Me.colWaterProduction.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "WaterProduction", "{0:n0}")})
        Me.colWaterProduction.Visible = True
        Me.colWaterProduction.VisibleIndex = 3
        Me.colWaterProduction.Width = 50
        '
        'colHoursProduced
        '
        Me.colHoursProduced.Name = "colHoursProduced"
        Me.colHoursProduced.Caption = "Hrs"
        Me.colHoursProduced.DisplayFormat.FormatString = "n1"
        Me.colHoursProduced.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHoursProduced.FieldName = "HoursProduced"
        Me.colHoursProduced.OptionsColumn.AllowEdit = False
        Me.colHoursProduced.OptionsColumn.FixedWidth = True
        Me.colHoursProduced.Visible = True
        Me.colHoursProduced.VisibleIndex = 4
        Me.colHoursProduced.Width = 39
        '
        'colSalesTime
        '
        Me.colSalesTime.Name = "colSalesTime"
        Me.colSalesTime.Caption = "St"
        Me.colSalesTime.DisplayFormat.FormatString = "n1"
        Me.colSalesTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSalesTime.FieldName = "SalesTime"
        Me.colSalesTime.Visible = True
        Me.colSalesTime.VisibleIndex = 5
        Me.colSalesTime.Width = 50
        '
        'colChokeSize
        '
        Me.colChokeSize.Name = "colChokeSize"
        Me.colChokeSize.Caption = "Chk"
        Me.colChokeSize.DisplayFormat.FormatString = "n0"
        Me.colChokeSize.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colChokeSize.FieldName = "ChokeSize"
        Me.colChokeSize.Visible = True
        Me.colChokeSize.VisibleIndex = 6
        Me.colChokeSize.Width = 50
        '
        'colTubingPressure
        '
        Me.colTubingPressure.Name = "colTubingPressure"
        Me.colTubingPressure.Caption = "Tbg"
        Me.colTubingPressure.DisplayFormat.FormatString = "n0"
        Me.colTubingPressure.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTubingPressure.FieldName = "TubingPressure"
        Me.colTubingPressure.Visible = True
        Me.colTubingPressure.VisibleIndex = 7
        Me.colTubingPressure.Width = 50
        '
        'colCasingPressure
        '
        Me.colCasingPressure.Name = "colCasingPressure"
        Me.colCasingPressure.Caption = "Csg"
        Me.colCasingPressure.DisplayFormat.FormatString = "n0"
        Me.colCasingPressure.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCasingPressure.FieldName = "CasingPressure"
        Me.colCasingPressure.Visible = True
        Me.colCasingPressure.VisibleIndex = 8
        Me.colCasingPressure.Width = 50
        '
        'colLinePressure
        '
        Me.colLinePressure.Name = "colLinePressure"
        Me.colLinePressure.Caption = "Lp"
        Me.colLinePressure.DisplayFormat.FormatString = "n0"
        Me.colLinePressure.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLinePressure.FieldName = "LinePressure"
        Me.colLinePressure.Visible = True
        Me.colLinePressure.VisibleIndex = 9
        Me.colLinePressure.Width = 50
        '
        'colStatus
        '
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Caption = "Status"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 11
        Me.colStatus.Width = 59
        '
        'colComments
        '
        Me.colComments.Name = "colComments"
        Me.colComments.Caption = "Comments"
        Me.colComments.FieldName = "Comments"
        Me.colComments.Visible = True
        Me.colComments.VisibleIndex = 10
        Me.colComments.Width = 142
        '
        'colTankGauge1
        '
        Me.colTankGauge1.Name = "colTankGauge1"
        Me.colTankGauge1.Caption = "Tank #1"
        Me.colTankGauge1.FieldName = "TankGauge1"
        Me.colTankGauge1.Visible = True
        Me.colTankGauge1.VisibleIndex = 12
        Me.colTankGauge1.Width = 80
        '
        'colTankGauge2
        '
        Me.colTankGauge2.Name = "colTankGauge2"
        Me.colTankGauge2.Caption = "Tank #2"
        Me.colTankGauge2.FieldName = "TankGauge2"
        Me.colTankGauge2.Visible = True
        Me.colTankGauge2.VisibleIndex = 13
        Me.colTankGauge2.Width = 80
        '
        'colTankGauge3
        '
        Me.colTankGauge3.Name = "colTankGauge3"
        Me.colTankGauge3.Caption = "Tank #3"
        Me.colTankGauge3.FieldName = "TankGauge3"
        Me.colTankGauge3.Visible = True
        Me.colTankGauge3.VisibleIndex = 14
        Me.colTankGauge3.Width = 80
        '
        'colTankGauge4
        '
        Me.colTankGauge4.Name = "colTankGauge4"
        Me.colTankGauge4.Caption = "Tank #4"
        Me.colTankGauge4.FieldName = "TankGauge4"
        Me.colTankGauge4.Visible = True
        Me.colTankGauge4.VisibleIndex = 15
        Me.colTankGauge4.Width = 80
        '
        'colGasInjection
        '
        Me.colGasInjection.Name = "colGasInjection"
        Me.colGasInjection.Caption = "Gas Inj"
        Me.colGasInjection.FieldName = "GasInjection"
        Me.colGasInjection.Width = 60
        '
        'colGasBuyBack
        '
        Me.colGasBuyBack.Name = "colGasBuyBack"
        Me.colGasBuyBack.Caption = "Gas Buy Back"
        Me.colGasBuyBack.FieldName = "GasBuyBack"
        Me.colGasBuyBack.Width = 60
        '
        'colGasFlare
        '
        Me.colGasFlare.Name = "colGasFlare"
        Me.colGasFlare.Caption = "Gas Flare"
        Me.colGasFlare.FieldName = "GasFlare"
        Me.colGasFlare.Width = 60
        '
        'colSubPumpFrequency
        '
        Me.colSubPumpFrequency.Name = "colSubPumpFrequency"
        Me.colSubPumpFrequency.Caption = "Freq"
        Me.colSubPumpFrequency.FieldName = "SubPumpFrequency"
        Me.colSubPumpFrequency.Width = 60
        '
        'colLWTR
        '
        Me.colLWTR.Name = "colLWTR"
        Me.colLWTR.Caption = "LWTR"
        Me.colLWTR.FieldName = "LWTR"
        Me.colLWTR.Width = 60
        '
        'colWaterSpecGrav
        '
        Me.colWaterSpecGrav.Name = "colWaterSpecGrav"
        Me.colWaterSpecGrav.Caption = "Wtr Sp Gr"
        Me.colWaterSpecGrav.FieldName = "WaterSpecGrav"
        Me.colWaterSpecGrav.Width = 60
        '
        'colChlorides
        '
        Me.colChlorides.Name = "colChlorides"
        Me.colChlorides.Caption = "Chlorides"
        Me.colChlorides.FieldName = "Chlorides"
        Me.colChlorides.Width = 60
        '
        'm_pnlDailyTanks
        '
        Me.m_pnlDailyTanks.Controls.Add(Me.m_gbTank1)
        Me.m_pnlDailyTanks.Controls.Add(Me.m_gbTank2)
        Me.m_pnlDailyTanks.Controls.Add(Me.m_gbTank3)
        Me.m_pnlDailyTanks.Controls.Add(Me.m_gbTank4)
        Me.m_pnlDailyTanks.Controls.Add(Me.m_gbTank5)
        Me.m_pnlDailyTanks.Controls.Add(Me.m_gbTank6)
        Me.m_pnlDailyTanks.Controls.Add(Me.grpTanks7Thru12)
        Me.m_pnlDailyTanks.Controls.Add(Me.Panel6)
        Me.m_pnlDailyTanks.Controls.Add(Me.Panel8)
        Me.m_pnlDailyTanks.Controls.Add(Me.Panel25)
        Me.m_pnlDailyTanks.Controls.Add(Me.Panel26)
        Me.m_pnlDailyTanks.Controls.Add(Me.Panel27)
        Me.m_pnlDailyTanks.Controls.Add(Me.LabelControl41)
        Me.m_pnlDailyTanks.Controls.Add(Me.LabelControl42)
        Me.m_pnlDailyTanks.Controls.Add(Me.LabelControl43)
        Me.m_pnlDailyTanks.Controls.Add(Me.LabelControl44)
        Me.m_pnlDailyTanks.Controls.Add(Me.LabelControl45)
        Me.m_pnlDailyTanks.Controls.Add(Me.LabelControl46)
        Me.m_pnlDailyTanks.Controls.Add(Me.Label287)
        Me.m_pnlDailyTanks.Controls.Add(Me.Label290)
        Me.m_pnlDailyTanks.Controls.Add(Me.Label293)
        Me.m_pnlDailyTanks.Controls.Add(Me.Label294)
        Me.m_pnlDailyTanks.AutoScroll = True
        Me.m_pnlDailyTanks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.m_pnlDailyTanks.Size = New System.Drawing.Size(1232, 614)
        Me.m_pnlDailyTanks.Name = "m_pnlDailyTanks"
        Me.m_pnlDailyTanks.TabIndex = 0
        '
        'm_gbTank1
        '
        Me.m_gbTank1.Controls.Add(Me.m_lblDailyTankUse1)
        Me.m_gbTank1.Controls.Add(Me.lblTankPurchNo1)
        Me.m_gbTank1.Controls.Add(Me.Label314)
        Me.m_gbTank1.Controls.Add(Me.m_txtDailyTankFtTop1)
        Me.m_gbTank1.Controls.Add(Me.m_txtDailyTankInchTop1)
        Me.m_gbTank1.Controls.Add(Me.m_lblDailyTankBbl1)
        Me.m_gbTank1.Controls.Add(Me.Label315)
        Me.m_gbTank1.Controls.Add(Me.m_txtDailyTankFtBottom1)
        Me.m_gbTank1.Controls.Add(Me.m_txtDailyTankInchBottom1)
        Me.m_gbTank1.Controls.Add(Me.lblTankStock1)
        Me.m_gbTank1.Location = New System.Drawing.Point(6, 6)
        Me.m_gbTank1.Size = New System.Drawing.Size(242, 88)
        Me.m_gbTank1.Name = "m_gbTank1"
        Me.m_gbTank1.TabIndex = 16
        Me.m_gbTank1.Text = "Tank 1"
        '
        'm_gbTank2
        '
        Me.m_gbTank2.Controls.Add(Me.m_lblDailyTankUse2)
        Me.m_gbTank2.Controls.Add(Me.lblTankPurchNo2)
        Me.m_gbTank2.Controls.Add(Me.Label316)
        Me.m_gbTank2.Controls.Add(Me.m_txtDailyTankFtTop2)
        Me.m_gbTank2.Controls.Add(Me.m_txtDailyTankInchTop2)
        Me.m_gbTank2.Controls.Add(Me.m_lblDailyTankBbl2)
        Me.m_gbTank2.Controls.Add(Me.Label317)
        Me.m_gbTank2.Controls.Add(Me.m_txtDailyTankFtBottom2)
        Me.m_gbTank2.Controls.Add(Me.m_txtDailyTankInchBottom2)
        Me.m_gbTank2.Controls.Add(Me.lblTankStock2)
        Me.m_gbTank2.Location = New System.Drawing.Point(262, 6)
        Me.m_gbTank2.Size = New System.Drawing.Size(242, 88)
        Me.m_gbTank2.Name = "m_gbTank2"
        Me.m_gbTank2.TabIndex = 17
        Me.m_gbTank2.Text = "Tank 2"
        '
        'm_gbTank3
        '
        Me.m_gbTank3.Controls.Add(Me.m_lblDailyTankUse3)
        Me.m_gbTank3.Controls.Add(Me.lblTankPurchNo3)
        Me.m_gbTank3.Controls.Add(Me.Label318)
        Me.m_gbTank3.Controls.Add(Me.m_txtDailyTankFtTop3)
        Me.m_gbTank3.Controls.Add(Me.m_txtDailyTankInchTop3)
        Me.m_gbTank3.Controls.Add(Me.m_lblDailyTankBbl3)
        Me.m_gbTank3.Controls.Add(Me.Label319)
        Me.m_gbTank3.Controls.Add(Me.m_txtDailyTankFtBottom3)
        Me.m_gbTank3.Controls.Add(Me.m_txtDailyTankInchBottom3)
        Me.m_gbTank3.Controls.Add(Me.lblTankStock3)
        Me.m_gbTank3.Location = New System.Drawing.Point(518, 6)
        Me.m_gbTank3.Size = New System.Drawing.Size(242, 88)
        Me.m_gbTank3.Name = "m_gbTank3"
        Me.m_gbTank3.TabIndex = 18
        Me.m_gbTank3.Text = "Tank 3"
        '
        'm_gbTank4
        '
        Me.m_gbTank4.Controls.Add(Me.m_lblDailyTankUse4)
        Me.m_gbTank4.Controls.Add(Me.lblTankPurchNo4)
        Me.m_gbTank4.Controls.Add(Me.Label320)
        Me.m_gbTank4.Controls.Add(Me.m_txtDailyTankFtTop4)
        Me.m_gbTank4.Controls.Add(Me.m_txtDailyTankInchTop4)
        Me.m_gbTank4.Controls.Add(Me.m_lblDailyTankBbl4)
        Me.m_gbTank4.Controls.Add(Me.Label321)
        Me.m_gbTank4.Controls.Add(Me.m_txtDailyTankFtBottom4)
        Me.m_gbTank4.Controls.Add(Me.m_txtDailyTankInchBottom4)
        Me.m_gbTank4.Controls.Add(Me.lblTankStock4)
        Me.m_gbTank4.Location = New System.Drawing.Point(6, 100)
        Me.m_gbTank4.Size = New System.Drawing.Size(242, 88)
        Me.m_gbTank4.Name = "m_gbTank4"
        Me.m_gbTank4.TabIndex = 19
        Me.m_gbTank4.Text = "Tank 4"
        '
        'm_gbTank5
        '
        Me.m_gbTank5.Controls.Add(Me.m_lblDailyTankUse5)
        Me.m_gbTank5.Controls.Add(Me.lblTankPurchNo5)
        Me.m_gbTank5.Controls.Add(Me.Label322)
        Me.m_gbTank5.Controls.Add(Me.m_txtDailyTankFtTop5)
        Me.m_gbTank5.Controls.Add(Me.m_txtDailyTankInchTop5)
        Me.m_gbTank5.Controls.Add(Me.m_lblDailyTankBbl5)
        Me.m_gbTank5.Controls.Add(Me.Label323)
        Me.m_gbTank5.Controls.Add(Me.m_txtDailyTankFtBottom5)
        Me.m_gbTank5.Controls.Add(Me.m_txtDailyTankInchBottom5)
        Me.m_gbTank5.Controls.Add(Me.lblTankStock5)
        Me.m_gbTank5.Location = New System.Drawing.Point(262, 100)
        Me.m_gbTank5.Size = New System.Drawing.Size(242, 88)
        Me.m_gbTank5.Name = "m_gbTank5"
        Me.m_gbTank5.TabIndex = 20
        Me.m_gbTank5.Text = "Tank 5"
        '
        'm_gbTank6
        '
        Me.m_gbTank6.Controls.Add(Me.m_lblDailyTankUse6)
        Me.m_gbTank6.Controls.Add(Me.lblTankPurchNo6)
        Me.m_gbTank6.Controls.Add(Me.Label324)
        Me.m_gbTank6.Controls.Add(Me.m_txtDailyTankFtTop6)
        Me.m_gbTank6.Controls.Add(Me.m_txtDailyTankInchTop6)
        Me.m_gbTank6.Controls.Add(Me.m_lblDailyTankBbl6)
        Me.m_gbTank6.Controls.Add(Me.Label325)
        Me.m_gbTank6.Controls.Add(Me.m_txtDailyTankFtBottom6)
        Me.m_gbTank6.Controls.Add(Me.m_txtDailyTankInchBottom6)
        Me.m_gbTank6.Controls.Add(Me.lblTankStock6)
        Me.m_gbTank6.Location = New System.Drawing.Point(518, 100)
        Me.m_gbTank6.Size = New System.Drawing.Size(242, 88)
        Me.m_gbTank6.Name = "m_gbTank6"
        Me.m_gbTank6.TabIndex = 21
        Me.m_gbTank6.Text = "Tank 6"
        '
        'm_gbTank7
        '
        Me.m_gbTank7.Controls.Add(Me.m_lblDailyTankUse7)
        Me.m_gbTank7.Controls.Add(Me.lblTankPurchNo7)
        Me.m_gbTank7.Controls.Add(Me.Label326)
        Me.m_gbTank7.Controls.Add(Me.m_txtDailyTankFtTop7)
        Me.m_gbTank7.Controls.Add(Me.m_txtDailyTankInchTop7)
        Me.m_gbTank7.Controls.Add(Me.m_lblDailyTankBbl7)
        Me.m_gbTank7.Controls.Add(Me.Label327)
        Me.m_gbTank7.Controls.Add(Me.m_txtDailyTankFtBottom7)
        Me.m_gbTank7.Controls.Add(Me.m_txtDailyTankInchBottom7)
        Me.m_gbTank7.Controls.Add(Me.lblTankStock7)
        Me.m_gbTank7.Location = New System.Drawing.Point(8, 20)
        Me.m_gbTank7.Size = New System.Drawing.Size(242, 88)
        Me.m_gbTank7.Name = "m_gbTank7"
        Me.m_gbTank7.TabIndex = 2
        Me.m_gbTank7.Text = "Tank 7"
        '
        'm_gbTank10
        '
        Me.m_gbTank10.Controls.Add(Me.m_lblDailyTankUse10)
        Me.m_gbTank10.Controls.Add(Me.lblTankPurchNo10)
        Me.m_gbTank10.Controls.Add(Me.Label332)
        Me.m_gbTank10.Controls.Add(Me.m_txtDailyTankFtTop10)
        Me.m_gbTank10.Controls.Add(Me.m_txtDailyTankInchTop10)
        Me.m_gbTank10.Controls.Add(Me.m_lblDailyTankBbl10)
        Me.m_gbTank10.Controls.Add(Me.Label333)
        Me.m_gbTank10.Controls.Add(Me.m_txtDailyTankFtBottom10)
        Me.m_gbTank10.Controls.Add(Me.m_txtDailyTankInchBottom10)
        Me.m_gbTank10.Controls.Add(Me.lblTankStock10)
        Me.m_gbTank10.Location = New System.Drawing.Point(8, 114)
        Me.m_gbTank10.Size = New System.Drawing.Size(242, 88)
        Me.m_gbTank10.Name = "m_gbTank10"
        Me.m_gbTank10.TabIndex = 3
        Me.m_gbTank10.Text = "Tank 10"
        '
        'm_gbTank11
        '
        Me.m_gbTank11.Controls.Add(Me.m_lblDailyTankUse11)
        Me.m_gbTank11.Controls.Add(Me.lblTankPurchNo11)
        Me.m_gbTank11.Controls.Add(Me.Label334)
        Me.m_gbTank11.Controls.Add(Me.m_txtDailyTankFtTop11)
        Me.m_gbTank11.Controls.Add(Me.m_txtDailyTankInchTop11)
        Me.m_gbTank11.Controls.Add(Me.m_lblDailyTankBbl11)
        Me.m_gbTank11.Controls.Add(Me.Label335)
        Me.m_gbTank11.Controls.Add(Me.m_txtDailyTankFtBottom11)
        Me.m_gbTank11.Controls.Add(Me.m_txtDailyTankInchBottom11)
        Me.m_gbTank11.Controls.Add(Me.lblTankStock11)
        Me.m_gbTank11.Location = New System.Drawing.Point(264, 114)
        Me.m_gbTank11.Size = New System.Drawing.Size(242, 88)
        Me.m_gbTank11.Name = "m_gbTank11"
        Me.m_gbTank11.TabIndex = 4
        Me.m_gbTank11.Text = "Tank 11"
        '
        'm_gbTank12
        '
        Me.m_gbTank12.Controls.Add(Me.m_lblDailyTankUse12)
        Me.m_gbTank12.Controls.Add(Me.lblTankPurchNo12)
        Me.m_gbTank12.Controls.Add(Me.Label336)
        Me.m_gbTank12.Controls.Add(Me.m_txtDailyTankFtTop12)
        Me.m_gbTank12.Controls.Add(Me.m_txtDailyTankInchTop12)
        Me.m_gbTank12.Controls.Add(Me.m_lblDailyTankBbl12)
        Me.m_gbTank12.Controls.Add(Me.Label337)
        Me.m_gbTank12.Controls.Add(Me.m_txtDailyTankFtBottom12)
        Me.m_gbTank12.Controls.Add(Me.m_txtDailyTankInchBottom12)
        Me.m_gbTank12.Controls.Add(Me.lblTankStock12)
        Me.m_gbTank12.Location = New System.Drawing.Point(520, 114)
        Me.m_gbTank12.Size = New System.Drawing.Size(242, 88)
        Me.m_gbTank12.Name = "m_gbTank12"
        Me.m_gbTank12.TabIndex = 5
        Me.m_gbTank12.Text = "Tank 12"
        '
        'm_lblDailyTankUse1
        '
        Me.m_lblDailyTankUse1.Location = New System.Drawing.Point(6, 16)
        Me.m_lblDailyTankUse1.Size = New System.Drawing.Size(120, 17)
        Me.m_lblDailyTankUse1.Name = "m_lblDailyTankUse1"
        Me.m_lblDailyTankUse1.TabIndex = 4
        Me.m_lblDailyTankUse1.Text = ""
        '
        'm_lblDailyTankUse2
        '
        Me.m_lblDailyTankUse2.Location = New System.Drawing.Point(6, 16)
        Me.m_lblDailyTankUse2.Size = New System.Drawing.Size(120, 17)
        Me.m_lblDailyTankUse2.Name = "m_lblDailyTankUse2"
        Me.m_lblDailyTankUse2.TabIndex = 4
        Me.m_lblDailyTankUse2.Text = ""
        '
        'm_lblDailyTankUse3
        '
        Me.m_lblDailyTankUse3.Location = New System.Drawing.Point(6, 16)
        Me.m_lblDailyTankUse3.Size = New System.Drawing.Size(120, 17)
        Me.m_lblDailyTankUse3.Name = "m_lblDailyTankUse3"
        Me.m_lblDailyTankUse3.TabIndex = 4
        Me.m_lblDailyTankUse3.Text = ""
        '
        'm_lblDailyTankUse4
        '
        Me.m_lblDailyTankUse4.Location = New System.Drawing.Point(6, 16)
        Me.m_lblDailyTankUse4.Size = New System.Drawing.Size(120, 17)
        Me.m_lblDailyTankUse4.Name = "m_lblDailyTankUse4"
        Me.m_lblDailyTankUse4.TabIndex = 4
        Me.m_lblDailyTankUse4.Text = ""
        '
        'm_lblDailyTankUse5
        '
        Me.m_lblDailyTankUse5.Location = New System.Drawing.Point(6, 16)
        Me.m_lblDailyTankUse5.Size = New System.Drawing.Size(120, 17)
        Me.m_lblDailyTankUse5.Name = "m_lblDailyTankUse5"
        Me.m_lblDailyTankUse5.TabIndex = 4
        Me.m_lblDailyTankUse5.Text = ""
        '
        'm_lblDailyTankUse6
        '
        Me.m_lblDailyTankUse6.Location = New System.Drawing.Point(6, 16)
        Me.m_lblDailyTankUse6.Size = New System.Drawing.Size(120, 17)
        Me.m_lblDailyTankUse6.Name = "m_lblDailyTankUse6"
        Me.m_lblDailyTankUse6.TabIndex = 4
        Me.m_lblDailyTankUse6.Text = ""
        '
        'm_lblDailyTankUse7
        '
        Me.m_lblDailyTankUse7.Location = New System.Drawing.Point(6, 16)
        Me.m_lblDailyTankUse7.Size = New System.Drawing.Size(120, 17)
        Me.m_lblDailyTankUse7.Name = "m_lblDailyTankUse7"
        Me.m_lblDailyTankUse7.TabIndex = 5
        Me.m_lblDailyTankUse7.Text = ""
        '
        'm_lblDailyTankUse10
        '
        Me.m_lblDailyTankUse10.Location = New System.Drawing.Point(6, 16)
        Me.m_lblDailyTankUse10.Size = New System.Drawing.Size(120, 17)
        Me.m_lblDailyTankUse10.Name = "m_lblDailyTankUse10"
        Me.m_lblDailyTankUse10.TabIndex = 4
        Me.m_lblDailyTankUse10.Text = ""
        '
        'm_lblDailyTankUse11
        '
        Me.m_lblDailyTankUse11.Location = New System.Drawing.Point(6, 16)
        Me.m_lblDailyTankUse11.Size = New System.Drawing.Size(120, 17)
        Me.m_lblDailyTankUse11.Name = "m_lblDailyTankUse11"
        Me.m_lblDailyTankUse11.TabIndex = 4
        Me.m_lblDailyTankUse11.Text = ""
        '
        'm_lblDailyTankUse12
        '
        Me.m_lblDailyTankUse12.Location = New System.Drawing.Point(6, 16)
        Me.m_lblDailyTankUse12.Size = New System.Drawing.Size(120, 17)
        Me.m_lblDailyTankUse12.Name = "m_lblDailyTankUse12"
        Me.m_lblDailyTankUse12.TabIndex = 4
        Me.m_lblDailyTankUse12.Text = ""
        '
        'm_lblDailyTankBbl1
        '
        Me.m_lblDailyTankBbl1.Location = New System.Drawing.Point(180, 40)
        Me.m_lblDailyTankBbl1.Size = New System.Drawing.Size(56, 17)
        Me.m_lblDailyTankBbl1.Name = "m_lblDailyTankBbl1"
        Me.m_lblDailyTankBbl1.TabIndex = 5
        Me.m_lblDailyTankBbl1.Text = ""
        '
        'm_lblDailyTankBbl2
        '
        Me.m_lblDailyTankBbl2.Location = New System.Drawing.Point(180, 40)
        Me.m_lblDailyTankBbl2.Size = New System.Drawing.Size(56, 17)
        Me.m_lblDailyTankBbl2.Name = "m_lblDailyTankBbl2"
        Me.m_lblDailyTankBbl2.TabIndex = 5
        Me.m_lblDailyTankBbl2.Text = ""
        '
        'm_lblDailyTankBbl3
        '
        Me.m_lblDailyTankBbl3.Location = New System.Drawing.Point(180, 40)
        Me.m_lblDailyTankBbl3.Size = New System.Drawing.Size(56, 17)
        Me.m_lblDailyTankBbl3.Name = "m_lblDailyTankBbl3"
        Me.m_lblDailyTankBbl3.TabIndex = 5
        Me.m_lblDailyTankBbl3.Text = ""
        '
        'm_lblDailyTankBbl4
        '
        Me.m_lblDailyTankBbl4.Location = New System.Drawing.Point(180, 40)
        Me.m_lblDailyTankBbl4.Size = New System.Drawing.Size(56, 17)
        Me.m_lblDailyTankBbl4.Name = "m_lblDailyTankBbl4"
        Me.m_lblDailyTankBbl4.TabIndex = 5
        Me.m_lblDailyTankBbl4.Text = ""
        '
        'm_lblDailyTankBbl5
        '
        Me.m_lblDailyTankBbl5.Location = New System.Drawing.Point(180, 40)
        Me.m_lblDailyTankBbl5.Size = New System.Drawing.Size(56, 17)
        Me.m_lblDailyTankBbl5.Name = "m_lblDailyTankBbl5"
        Me.m_lblDailyTankBbl5.TabIndex = 5
        Me.m_lblDailyTankBbl5.Text = ""
        '
        'm_lblDailyTankBbl6
        '
        Me.m_lblDailyTankBbl6.Location = New System.Drawing.Point(180, 40)
        Me.m_lblDailyTankBbl6.Size = New System.Drawing.Size(56, 17)
        Me.m_lblDailyTankBbl6.Name = "m_lblDailyTankBbl6"
        Me.m_lblDailyTankBbl6.TabIndex = 5
        Me.m_lblDailyTankBbl6.Text = ""
        '
        'm_lblDailyTankBbl7
        '
        Me.m_lblDailyTankBbl7.Location = New System.Drawing.Point(180, 40)
        Me.m_lblDailyTankBbl7.Size = New System.Drawing.Size(56, 17)
        Me.m_lblDailyTankBbl7.Name = "m_lblDailyTankBbl7"
        Me.m_lblDailyTankBbl7.TabIndex = 6
        Me.m_lblDailyTankBbl7.Text = ""
        '
        'm_lblDailyTankBbl10
        '
        Me.m_lblDailyTankBbl10.Location = New System.Drawing.Point(180, 40)
        Me.m_lblDailyTankBbl10.Size = New System.Drawing.Size(56, 17)
        Me.m_lblDailyTankBbl10.Name = "m_lblDailyTankBbl10"
        Me.m_lblDailyTankBbl10.TabIndex = 5
        Me.m_lblDailyTankBbl10.Text = ""
        '
        'm_lblDailyTankBbl11
        '
        Me.m_lblDailyTankBbl11.Location = New System.Drawing.Point(180, 40)
        Me.m_lblDailyTankBbl11.Size = New System.Drawing.Size(56, 17)
        Me.m_lblDailyTankBbl11.Name = "m_lblDailyTankBbl11"
        Me.m_lblDailyTankBbl11.TabIndex = 5
        Me.m_lblDailyTankBbl11.Text = ""
        '
        'm_lblDailyTankBbl12
        '
        Me.m_lblDailyTankBbl12.Location = New System.Drawing.Point(180, 40)
        Me.m_lblDailyTankBbl12.Size = New System.Drawing.Size(56, 17)
        Me.m_lblDailyTankBbl12.Name = "m_lblDailyTankBbl12"
        Me.m_lblDailyTankBbl12.TabIndex = 5
        Me.m_lblDailyTankBbl12.Text = ""
        '
        'lblTankPurchNo1
        '
        Me.lblTankPurchNo1.Location = New System.Drawing.Point(130, 16)
        Me.lblTankPurchNo1.Size = New System.Drawing.Size(70, 17)
        Me.lblTankPurchNo1.Name = "lblTankPurchNo1"
        Me.lblTankPurchNo1.TabIndex = 6
        Me.lblTankPurchNo1.Text = ""
        '
        'lblTankPurchNo2
        '
        Me.lblTankPurchNo2.Location = New System.Drawing.Point(130, 16)
        Me.lblTankPurchNo2.Size = New System.Drawing.Size(70, 17)
        Me.lblTankPurchNo2.Name = "lblTankPurchNo2"
        Me.lblTankPurchNo2.TabIndex = 6
        Me.lblTankPurchNo2.Text = ""
        '
        'lblTankPurchNo3
        '
        Me.lblTankPurchNo3.Location = New System.Drawing.Point(130, 16)
        Me.lblTankPurchNo3.Size = New System.Drawing.Size(70, 17)
        Me.lblTankPurchNo3.Name = "lblTankPurchNo3"
        Me.lblTankPurchNo3.TabIndex = 6
        Me.lblTankPurchNo3.Text = ""
        '
        'lblTankPurchNo4
        '
        Me.lblTankPurchNo4.Location = New System.Drawing.Point(130, 16)
        Me.lblTankPurchNo4.Size = New System.Drawing.Size(70, 17)
        Me.lblTankPurchNo4.Name = "lblTankPurchNo4"
        Me.lblTankPurchNo4.TabIndex = 6
        Me.lblTankPurchNo4.Text = ""
        '
        'lblTankPurchNo5
        '
        Me.lblTankPurchNo5.Location = New System.Drawing.Point(130, 16)
        Me.lblTankPurchNo5.Size = New System.Drawing.Size(70, 17)
        Me.lblTankPurchNo5.Name = "lblTankPurchNo5"
        Me.lblTankPurchNo5.TabIndex = 6
        Me.lblTankPurchNo5.Text = ""
        '
        'lblTankPurchNo6
        '
        Me.lblTankPurchNo6.Location = New System.Drawing.Point(130, 16)
        Me.lblTankPurchNo6.Size = New System.Drawing.Size(70, 17)
        Me.lblTankPurchNo6.Name = "lblTankPurchNo6"
        Me.lblTankPurchNo6.TabIndex = 6
        Me.lblTankPurchNo6.Text = ""
        '
        'lblTankPurchNo8
        '
        Me.lblTankPurchNo8.Location = New System.Drawing.Point(130, 16)
        Me.lblTankPurchNo8.Size = New System.Drawing.Size(70, 17)
        Me.lblTankPurchNo8.Name = "lblTankPurchNo8"
        Me.lblTankPurchNo8.TabIndex = 6
        Me.lblTankPurchNo8.Text = ""
        '
        'lblTankPurchNo9
        '
        Me.lblTankPurchNo9.Location = New System.Drawing.Point(130, 16)
        Me.lblTankPurchNo9.Size = New System.Drawing.Size(70, 17)
        Me.lblTankPurchNo9.Name = "lblTankPurchNo9"
        Me.lblTankPurchNo9.TabIndex = 6
        Me.lblTankPurchNo9.Text = ""
        '
        'lblTankPurchNo10
        '
        Me.lblTankPurchNo10.Location = New System.Drawing.Point(130, 16)
        Me.lblTankPurchNo10.Size = New System.Drawing.Size(70, 17)
        Me.lblTankPurchNo10.Name = "lblTankPurchNo10"
        Me.lblTankPurchNo10.TabIndex = 6
        Me.lblTankPurchNo10.Text = ""
        '
        'lblTankPurchNo11
        '
        Me.lblTankPurchNo11.Location = New System.Drawing.Point(130, 16)
        Me.lblTankPurchNo11.Size = New System.Drawing.Size(70, 17)
        Me.lblTankPurchNo11.Name = "lblTankPurchNo11"
        Me.lblTankPurchNo11.TabIndex = 6
        Me.lblTankPurchNo11.Text = ""
        '
        'lblTankPurchNo12
        '
        Me.lblTankPurchNo12.Location = New System.Drawing.Point(130, 16)
        Me.lblTankPurchNo12.Size = New System.Drawing.Size(70, 17)
        Me.lblTankPurchNo12.Name = "lblTankPurchNo12"
        Me.lblTankPurchNo12.TabIndex = 6
        Me.lblTankPurchNo12.Text = ""
        '
        'lblTankStock1
        '
        Me.lblTankStock1.Location = New System.Drawing.Point(180, 63)
        Me.lblTankStock1.Size = New System.Drawing.Size(56, 17)
        Me.lblTankStock1.Name = "lblTankStock1"
        Me.lblTankStock1.TabIndex = 7
        Me.lblTankStock1.Text = ""
        '
        'lblTankStock2
        '
        Me.lblTankStock2.Location = New System.Drawing.Point(180, 63)
        Me.lblTankStock2.Size = New System.Drawing.Size(56, 17)
        Me.lblTankStock2.Name = "lblTankStock2"
        Me.lblTankStock2.TabIndex = 7
        Me.lblTankStock2.Text = ""
        '
        'lblTankStock3
        '
        Me.lblTankStock3.Location = New System.Drawing.Point(180, 63)
        Me.lblTankStock3.Size = New System.Drawing.Size(56, 17)
        Me.lblTankStock3.Name = "lblTankStock3"
        Me.lblTankStock3.TabIndex = 7
        Me.lblTankStock3.Text = ""
        '
        'lblTankStock4
        '
        Me.lblTankStock4.Location = New System.Drawing.Point(180, 63)
        Me.lblTankStock4.Size = New System.Drawing.Size(56, 17)
        Me.lblTankStock4.Name = "lblTankStock4"
        Me.lblTankStock4.TabIndex = 7
        Me.lblTankStock4.Text = ""
        '
        'lblTankStock5
        '
        Me.lblTankStock5.Location = New System.Drawing.Point(180, 63)
        Me.lblTankStock5.Size = New System.Drawing.Size(56, 17)
        Me.lblTankStock5.Name = "lblTankStock5"
        Me.lblTankStock5.TabIndex = 7
        Me.lblTankStock5.Text = ""
        '
        'lblTankStock6
        '
        Me.lblTankStock6.Location = New System.Drawing.Point(180, 63)
        Me.lblTankStock6.Size = New System.Drawing.Size(56, 17)
        Me.lblTankStock6.Name = "lblTankStock6"
        Me.lblTankStock6.TabIndex = 7
        Me.lblTankStock6.Text = ""
        '
        'lblTankStock7
        '
        Me.lblTankStock7.Location = New System.Drawing.Point(180, 63)
        Me.lblTankStock7.Size = New System.Drawing.Size(56, 17)
        Me.lblTankStock7.Name = "lblTankStock7"
        Me.lblTankStock7.TabIndex = 7
        Me.lblTankStock7.Text = ""
        '
        'lblTankStock8
        '
        Me.lblTankStock8.Location = New System.Drawing.Point(180, 63)
        Me.lblTankStock8.Size = New System.Drawing.Size(56, 17)
        Me.lblTankStock8.Name = "lblTankStock8"
        Me.lblTankStock8.TabIndex = 7
        Me.lblTankStock8.Text = ""
        '
        'lblTankStock9
        '
        Me.lblTankStock9.Location = New System.Drawing.Point(180, 63)
        Me.lblTankStock9.Size = New System.Drawing.Size(56, 17)
        Me.lblTankStock9.Name = "lblTankStock9"
        Me.lblTankStock9.TabIndex = 7
        Me.lblTankStock9.Text = ""
        '
        'lblTankStock10
        '
        Me.lblTankStock10.Location = New System.Drawing.Point(180, 63)
        Me.lblTankStock10.Size = New System.Drawing.Size(56, 17)
        Me.lblTankStock10.Name = "lblTankStock10"
        Me.lblTankStock10.TabIndex = 7
        Me.lblTankStock10.Text = ""
        '
        'lblTankStock11
        '
        Me.lblTankStock11.Location = New System.Drawing.Point(180, 63)
        Me.lblTankStock11.Size = New System.Drawing.Size(56, 17)
        Me.lblTankStock11.Name = "lblTankStock11"
        Me.lblTankStock11.TabIndex = 7
        Me.lblTankStock11.Text = ""
        '
        'lblTankStock12
        '
        Me.lblTankStock12.Location = New System.Drawing.Point(180, 63)
        Me.lblTankStock12.Size = New System.Drawing.Size(56, 17)
        Me.lblTankStock12.Name = "lblTankStock12"
        Me.lblTankStock12.TabIndex = 7
        Me.lblTankStock12.Text = ""
        '
        'm_txtDailyGasMeterSpotMcfdFlow
        '
        Me.m_txtDailyGasMeterSpotMcfdFlow.Location = New System.Drawing.Point(107, 124)
        Me.m_txtDailyGasMeterSpotMcfdFlow.Size = New System.Drawing.Size(80, 20)
        Me.m_txtDailyGasMeterSpotMcfdFlow.Name = "m_txtDailyGasMeterSpotMcfdFlow"
        Me.m_txtDailyGasMeterSpotMcfdFlow.TabIndex = 15
        Me.m_txtDailyGasMeterSpotMcfdFlow.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasSpotRate", True))
        '
        'lblSpotMcfd
        '
        Me.lblSpotMcfd.Location = New System.Drawing.Point(9, 127)
        Me.lblSpotMcfd.Size = New System.Drawing.Size(95, 17)
        Me.lblSpotMcfd.Name = "lblSpotMcfd"
        Me.lblSpotMcfd.TabIndex = 16
        Me.lblSpotMcfd.Text = "Spot Mcfd :"
        '
        'grpScada
        '
        Me.grpScada.Controls.Add(Me.Label311)
        Me.grpScada.Controls.Add(Me.txtGasScada)
        Me.grpScada.Controls.Add(Me.Label312)
        Me.grpScada.Controls.Add(Me.txtGasScadaI)
        Me.grpScada.Controls.Add(Me.Label313)
        Me.grpScada.Controls.Add(Me.txtGasScadaLinePressure)
        Me.grpScada.Location = New System.Drawing.Point(484, 210)
        Me.grpScada.Size = New System.Drawing.Size(464, 76)
        Me.grpScada.Name = "grpScada"
        Me.grpScada.TabIndex = 5
        Me.grpScada.Text = "SCADA"
        Me.grpScada.Visible = False
        '
        'txtGasScada
        '
        Me.txtGasScada.Location = New System.Drawing.Point(120, 20)
        Me.txtGasScada.Size = New System.Drawing.Size(100, 20)
        Me.txtGasScada.Name = "txtGasScada"
        Me.txtGasScada.TabIndex = 0
        Me.txtGasScada.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasScada", True))
        '
        'txtGasScadaI
        '
        Me.txtGasScadaI.Location = New System.Drawing.Point(346, 20)
        Me.txtGasScadaI.Size = New System.Drawing.Size(100, 20)
        Me.txtGasScadaI.Name = "txtGasScadaI"
        Me.txtGasScadaI.TabIndex = 1
        Me.txtGasScadaI.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasScadaI", True))
        '
        'txtGasScadaLinePressure
        '
        Me.txtGasScadaLinePressure.Location = New System.Drawing.Point(120, 46)
        Me.txtGasScadaLinePressure.Size = New System.Drawing.Size(100, 20)
        Me.txtGasScadaLinePressure.Name = "txtGasScadaLinePressure"
        Me.txtGasScadaLinePressure.TabIndex = 2
        Me.txtGasScadaLinePressure.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "GasScadaLinePressure", True))
        '
        'lblDailyGasMeterDifferential
        '
        Me.lblDailyGasMeterDifferential.Location = New System.Drawing.Point(9, 44)
        Me.lblDailyGasMeterDifferential.Size = New System.Drawing.Size(95, 17)
        Me.lblDailyGasMeterDifferential.Name = "lblDailyGasMeterDifferential"
        Me.lblDailyGasMeterDifferential.TabIndex = 17
        Me.lblDailyGasMeterDifferential.Text = "Differential :"
        '
        'lblDailyGasMeterLinePressure
        '
        Me.lblDailyGasMeterLinePressure.Location = New System.Drawing.Point(9, 23)
        Me.lblDailyGasMeterLinePressure.Size = New System.Drawing.Size(95, 17)
        Me.lblDailyGasMeterLinePressure.Name = "lblDailyGasMeterLinePressure"
        Me.lblDailyGasMeterLinePressure.TabIndex = 18
        Me.lblDailyGasMeterLinePressure.Text = "Line Pres :"
        '
        'cboStatus
        '
        Me.cboStatus.Location = New System.Drawing.Point(120, 20)
        Me.cboStatus.Size = New System.Drawing.Size(160, 20)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.TabIndex = 21
        Me.cboStatus.Properties.DataSource = Me.m_bsStatusLookup
        Me.cboStatus.Properties.DisplayMember = "DisplayMember"
        Me.cboStatus.Properties.ValueMember = "LookupCode"
        Me.cboStatus.Properties.NullText = ""
        Me.cboStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.cboStatus.Properties.ShowHeader = False
        Me.cboStatus.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "Status", True))
        '
        'cboProducingMethod_
        '
        Me.cboProducingMethod_.Location = New System.Drawing.Point(406, 20)
        Me.cboProducingMethod_.Size = New System.Drawing.Size(160, 20)
        Me.cboProducingMethod_.Name = "cboProducingMethod_"
        Me.cboProducingMethod_.TabIndex = 22
        Me.cboProducingMethod_.Properties.DataSource = Me.m_bsWellheadProducingMethod
        Me.cboProducingMethod_.Properties.DisplayMember = "DisplayMember"
        Me.cboProducingMethod_.Properties.ValueMember = "LookupCode"
        Me.cboProducingMethod_.Properties.NullText = ""
        Me.cboProducingMethod_.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.cboProducingMethod_.Properties.ShowHeader = False
        Me.cboProducingMethod_.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "ProducingMethod", True))
        '
        'cboReasons1
        '
        Me.cboReasons1.Location = New System.Drawing.Point(120, 147)
        Me.cboReasons1.Size = New System.Drawing.Size(160, 20)
        Me.cboReasons1.Name = "cboReasons1"
        Me.cboReasons1.TabIndex = 23
        Me.cboReasons1.Properties.DataSource = Me.m_bsWellheadReason1
        Me.cboReasons1.Properties.DisplayMember = "DisplayMember"
        Me.cboReasons1.Properties.ValueMember = "LookupCode"
        Me.cboReasons1.Properties.NullText = ""
        Me.cboReasons1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.cboReasons1.Properties.ShowHeader = False
        Me.cboReasons1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "Reason1", True))
        '
        'cboReasons2
        '
        Me.cboReasons2.Location = New System.Drawing.Point(406, 147)
        Me.cboReasons2.Size = New System.Drawing.Size(160, 20)
        Me.cboReasons2.Name = "cboReasons2"
        Me.cboReasons2.TabIndex = 24
        Me.cboReasons2.Properties.DataSource = Me.m_bsWellheadReason2
        Me.cboReasons2.Properties.DisplayMember = "DisplayMember"
        Me.cboReasons2.Properties.ValueMember = "LookupCode"
        Me.cboReasons2.Properties.NullText = ""
        Me.cboReasons2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.cboReasons2.Properties.ShowHeader = False
        Me.cboReasons2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "Reason2", True))
        '
        'txtFreq
        '
        Me.txtFreq.Location = New System.Drawing.Point(346, 173)
        Me.txtFreq.Size = New System.Drawing.Size(100, 20)
        Me.txtFreq.Name = "txtFreq"
        Me.txtFreq.TabIndex = 25
        Me.txtFreq.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "SubPumpFrequency", True))
        '
        'lblFreq
        '
        Me.lblFreq.Location = New System.Drawing.Point(234, 176)
        Me.lblFreq.Size = New System.Drawing.Size(108, 17)
        Me.lblFreq.Name = "lblFreq"
        Me.lblFreq.TabIndex = 26
        Me.lblFreq.Text = "Freq :"
        '
        'btnClearCommentsAndReasons
        '
        Me.btnClearCommentsAndReasons.Location = New System.Drawing.Point(434, 199)
        Me.btnClearCommentsAndReasons.Size = New System.Drawing.Size(196, 24)
        Me.btnClearCommentsAndReasons.Name = "btnClearCommentsAndReasons"
        Me.btnClearCommentsAndReasons.TabIndex = 27
        Me.btnClearCommentsAndReasons.Text = "Clear Comments/Reasons"
        Me.btnClearCommentsAndReasons.UseVisualStyleBackColor = True
        '
        'lblLWTR
        '
        Me.lblLWTR.Location = New System.Drawing.Point(192, 75)
        Me.lblLWTR.Size = New System.Drawing.Size(108, 17)
        Me.lblLWTR.Name = "lblLWTR"
        Me.lblLWTR.TabIndex = 10
        Me.lblLWTR.Text = "LWTR :"
        '
        'lblWtrSpGr
        '
        Me.lblWtrSpGr.Location = New System.Drawing.Point(8, 101)
        Me.lblWtrSpGr.Size = New System.Drawing.Size(108, 17)
        Me.lblWtrSpGr.Name = "lblWtrSpGr"
        Me.lblWtrSpGr.TabIndex = 11
        Me.lblWtrSpGr.Text = "Water Sp Gr :"
        '
        'txtWtrSpGr2
        '
        Me.txtWtrSpGr2.Location = New System.Drawing.Point(120, 98)
        Me.txtWtrSpGr2.Size = New System.Drawing.Size(100, 20)
        Me.txtWtrSpGr2.Name = "txtWtrSpGr2"
        Me.txtWtrSpGr2.TabIndex = 12
        Me.txtWtrSpGr2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "WaterSpecGrav", True))
        '
        'lblChlorides
        '
        Me.lblChlorides.Location = New System.Drawing.Point(234, 101)
        Me.lblChlorides.Size = New System.Drawing.Size(108, 17)
        Me.lblChlorides.Name = "lblChlorides"
        Me.lblChlorides.TabIndex = 13
        Me.lblChlorides.Text = "Chlorides :"
        '
        'txtChlorides2
        '
        Me.txtChlorides2.Location = New System.Drawing.Point(346, 98)
        Me.txtChlorides2.Size = New System.Drawing.Size(100, 20)
        Me.txtChlorides2.Name = "txtChlorides2"
        Me.txtChlorides2.TabIndex = 14
        Me.txtChlorides2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "Chlorides", True))
        '
        'txtTbgPres2
        '
        Me.txtTbgPres2.Location = New System.Drawing.Point(120, 124)
        Me.txtTbgPres2.Size = New System.Drawing.Size(100, 20)
        Me.txtTbgPres2.Name = "txtTbgPres2"
        Me.txtTbgPres2.TabIndex = 15
        Me.txtTbgPres2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "TubingPressure", True))
        '
        'lblTbgPres2
        '
        Me.lblTbgPres2.Location = New System.Drawing.Point(8, 127)
        Me.lblTbgPres2.Size = New System.Drawing.Size(108, 17)
        Me.lblTbgPres2.Name = "lblTbgPres2"
        Me.lblTbgPres2.TabIndex = 16
        Me.lblTbgPres2.Text = "Tbg Pres :"
        '
        'txtUpstreamPres
        '
        Me.txtUpstreamPres.Location = New System.Drawing.Point(346, 124)
        Me.txtUpstreamPres.Size = New System.Drawing.Size(100, 20)
        Me.txtUpstreamPres.Name = "txtUpstreamPres"
        Me.txtUpstreamPres.TabIndex = 17
        Me.txtUpstreamPres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailySummary, "UpstreamPres", True))
        '
        'lblUpstreamPres
        '
        Me.lblUpstreamPres.Location = New System.Drawing.Point(234, 127)
        Me.lblUpstreamPres.Size = New System.Drawing.Size(108, 17)
        Me.lblUpstreamPres.Name = "lblUpstreamPres"
        Me.lblUpstreamPres.TabIndex = 18
        Me.lblUpstreamPres.Text = "Upstream Pres :"
        '
        'txtInletSepPres
        '
        Me.txtInletSepPres.Location = New System.Drawing.Point(118, 6)
        Me.txtInletSepPres.Size = New System.Drawing.Size(100, 20)
        Me.txtInletSepPres.Name = "txtInletSepPres"
        Me.txtInletSepPres.TabIndex = 6
        Me.txtInletSepPres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "InletSepPres", True))
        '
        'txtSuctionPres
        '
        Me.txtSuctionPres.Location = New System.Drawing.Point(344, 6)
        Me.txtSuctionPres.Size = New System.Drawing.Size(100, 20)
        Me.txtSuctionPres.Name = "txtSuctionPres"
        Me.txtSuctionPres.TabIndex = 7
        Me.txtSuctionPres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "SuctionPres", True))
        '
        'txtSuctionTemp
        '
        Me.txtSuctionTemp.Location = New System.Drawing.Point(118, 32)
        Me.txtSuctionTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtSuctionTemp.Name = "txtSuctionTemp"
        Me.txtSuctionTemp.TabIndex = 8
        Me.txtSuctionTemp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "SuctionTemp", True))
        '
        'txtInterstagePres1
        '
        Me.txtInterstagePres1.Location = New System.Drawing.Point(344, 32)
        Me.txtInterstagePres1.Size = New System.Drawing.Size(100, 20)
        Me.txtInterstagePres1.Name = "txtInterstagePres1"
        Me.txtInterstagePres1.TabIndex = 9
        Me.txtInterstagePres1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "InterstagePres1", True))
        '
        'txtInterstageTemp1
        '
        Me.txtInterstageTemp1.Location = New System.Drawing.Point(118, 58)
        Me.txtInterstageTemp1.Size = New System.Drawing.Size(100, 20)
        Me.txtInterstageTemp1.Name = "txtInterstageTemp1"
        Me.txtInterstageTemp1.TabIndex = 10
        Me.txtInterstageTemp1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "InterstageTemp1", True))
        '
        'txtInterstagePres2
        '
        Me.txtInterstagePres2.Location = New System.Drawing.Point(344, 58)
        Me.txtInterstagePres2.Size = New System.Drawing.Size(100, 20)
        Me.txtInterstagePres2.Name = "txtInterstagePres2"
        Me.txtInterstagePres2.TabIndex = 11
        Me.txtInterstagePres2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "InterstagePres2", True))
        '
        'txtInterstageTemp2
        '
        Me.txtInterstageTemp2.Location = New System.Drawing.Point(118, 84)
        Me.txtInterstageTemp2.Size = New System.Drawing.Size(100, 20)
        Me.txtInterstageTemp2.Name = "txtInterstageTemp2"
        Me.txtInterstageTemp2.TabIndex = 12
        Me.txtInterstageTemp2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "InterstageTemp2", True))
        '
        'txtDischargePres
        '
        Me.txtDischargePres.Location = New System.Drawing.Point(344, 84)
        Me.txtDischargePres.Size = New System.Drawing.Size(100, 20)
        Me.txtDischargePres.Name = "txtDischargePres"
        Me.txtDischargePres.TabIndex = 13
        Me.txtDischargePres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "DischargePres", True))
        '
        'txtDischargeTemp
        '
        Me.txtDischargeTemp.Location = New System.Drawing.Point(118, 110)
        Me.txtDischargeTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtDischargeTemp.Name = "txtDischargeTemp"
        Me.txtDischargeTemp.TabIndex = 14
        Me.txtDischargeTemp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "DischargeTemp", True))
        '
        'txtCoolerOutletTemp
        '
        Me.txtCoolerOutletTemp.Location = New System.Drawing.Point(344, 110)
        Me.txtCoolerOutletTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtCoolerOutletTemp.Name = "txtCoolerOutletTemp"
        Me.txtCoolerOutletTemp.TabIndex = 15
        Me.txtCoolerOutletTemp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "CoolerOutletTemp", True))
        '
        'txtCompOilPress
        '
        Me.txtCompOilPress.Location = New System.Drawing.Point(118, 136)
        Me.txtCompOilPress.Size = New System.Drawing.Size(100, 20)
        Me.txtCompOilPress.Name = "txtCompOilPress"
        Me.txtCompOilPress.TabIndex = 16
        Me.txtCompOilPress.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "CompOilPres", True))
        '
        'txtMechDowntime
        '
        Me.txtMechDowntime.Location = New System.Drawing.Point(118, 162)
        Me.txtMechDowntime.Size = New System.Drawing.Size(100, 20)
        Me.txtMechDowntime.Name = "txtMechDowntime"
        Me.txtMechDowntime.TabIndex = 17
        Me.txtMechDowntime.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "MechDowntime", True))
        '
        'txtCondDowntime
        '
        Me.txtCondDowntime.Location = New System.Drawing.Point(118, 188)
        Me.txtCondDowntime.Size = New System.Drawing.Size(100, 20)
        Me.txtCondDowntime.Name = "txtCondDowntime"
        Me.txtCondDowntime.TabIndex = 18
        Me.txtCondDowntime.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyCompressor, "CondDowntime", True))
        '
        'txtPlungerCount
        '
        Me.txtPlungerCount.Location = New System.Drawing.Point(346, 20)
        Me.txtPlungerCount.Size = New System.Drawing.Size(100, 20)
        Me.txtPlungerCount.Name = "txtPlungerCount"
        Me.txtPlungerCount.TabIndex = 4
        Me.txtPlungerCount.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyPlunger, "PlungerCount", True))
        '
        'txtCycleCount
        '
        Me.txtCycleCount.Location = New System.Drawing.Point(120, 46)
        Me.txtCycleCount.Size = New System.Drawing.Size(100, 20)
        Me.txtCycleCount.Name = "txtCycleCount"
        Me.txtCycleCount.TabIndex = 5
        Me.txtCycleCount.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyPlunger, "CycleCount", True))
        '
        'txtAvgTripTime
        '
        Me.txtAvgTripTime.Location = New System.Drawing.Point(346, 46)
        Me.txtAvgTripTime.Size = New System.Drawing.Size(100, 20)
        Me.txtAvgTripTime.Name = "txtAvgTripTime"
        Me.txtAvgTripTime.TabIndex = 6
        Me.txtAvgTripTime.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyPlunger, "AvgTripTime", True))
        '
        'txtOffTime
        '
        Me.txtOffTime.Location = New System.Drawing.Point(120, 72)
        Me.txtOffTime.Size = New System.Drawing.Size(100, 20)
        Me.txtOffTime.Name = "txtOffTime"
        Me.txtOffTime.TabIndex = 7
        Me.txtOffTime.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyPlunger, "OffTime", True))
        '
        'txtDailyDehydTowerPres
        '
        Me.txtDailyDehydTowerPres.Location = New System.Drawing.Point(344, 6)
        Me.txtDailyDehydTowerPres.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyDehydTowerPres.Name = "txtDailyDehydTowerPres"
        Me.txtDailyDehydTowerPres.TabIndex = 2
        Me.txtDailyDehydTowerPres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDehydrator, "TowerPress", True))
        '
        'txtDailyDehydTowerTemp
        '
        Me.txtDailyDehydTowerTemp.Location = New System.Drawing.Point(118, 32)
        Me.txtDailyDehydTowerTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyDehydTowerTemp.Name = "txtDailyDehydTowerTemp"
        Me.txtDailyDehydTowerTemp.TabIndex = 3
        Me.txtDailyDehydTowerTemp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDehydrator, "TowerTemp", True))
        '
        'txtDailyDehydAccumTemp
        '
        Me.txtDailyDehydAccumTemp.Location = New System.Drawing.Point(344, 32)
        Me.txtDailyDehydAccumTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyDehydAccumTemp.Name = "txtDailyDehydAccumTemp"
        Me.txtDailyDehydAccumTemp.TabIndex = 4
        Me.txtDailyDehydAccumTemp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDehydrator, "AccumTemp", True))
        '
        'txtDailyDehydStillColTemp
        '
        Me.txtDailyDehydStillColTemp.Location = New System.Drawing.Point(118, 58)
        Me.txtDailyDehydStillColTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyDehydStillColTemp.Name = "txtDailyDehydStillColTemp"
        Me.txtDailyDehydStillColTemp.TabIndex = 5
        Me.txtDailyDehydStillColTemp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDehydrator, "StillColTemp", True))
        '
        'txtDailyDehydReboilerTemp
        '
        Me.txtDailyDehydReboilerTemp.Location = New System.Drawing.Point(344, 58)
        Me.txtDailyDehydReboilerTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyDehydReboilerTemp.Name = "txtDailyDehydReboilerTemp"
        Me.txtDailyDehydReboilerTemp.TabIndex = 6
        Me.txtDailyDehydReboilerTemp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDehydrator, "ReboilerTemp", True))
        '
        'txtDailyDehydAmbientTemp
        '
        Me.txtDailyDehydAmbientTemp.Location = New System.Drawing.Point(118, 84)
        Me.txtDailyDehydAmbientTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyDehydAmbientTemp.Name = "txtDailyDehydAmbientTemp"
        Me.txtDailyDehydAmbientTemp.TabIndex = 7
        Me.txtDailyDehydAmbientTemp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDehydrator, "AmbientTemp", True))
        '
        'txtDailyDehydPumpSPM
        '
        Me.txtDailyDehydPumpSPM.Location = New System.Drawing.Point(344, 84)
        Me.txtDailyDehydPumpSPM.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyDehydPumpSPM.Name = "txtDailyDehydPumpSPM"
        Me.txtDailyDehydPumpSPM.TabIndex = 8
        Me.txtDailyDehydPumpSPM.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDehydrator, "PumpStrokePerMin", True))
        '
        'gvWelltest
        '
        Me.gvWelltest.Name = "gvWelltest"
        Me.gvWelltest.GridControl = Me.grdWelltest
        Me.gvWelltest.OptionsView.ColumnAutoWidth = False
        Me.gvWelltest.OptionsView.ShowGroupPanel = False
        Me.gvWelltest.OptionsBehavior.Editable = False
        '
        'btnSaveWelltest
        '
        Me.btnSaveWelltest.Location = New System.Drawing.Point(95, 6)
        Me.btnSaveWelltest.Size = New System.Drawing.Size(75, 24)
        Me.btnSaveWelltest.Name = "btnSaveWelltest"
        Me.btnSaveWelltest.TabIndex = 17
        Me.btnSaveWelltest.Text = "Save"
        Me.btnSaveWelltest.UseVisualStyleBackColor = True
        '
        'btnDeleteWelltest
        '
        Me.btnDeleteWelltest.Location = New System.Drawing.Point(184, 6)
        Me.btnDeleteWelltest.Size = New System.Drawing.Size(75, 24)
        Me.btnDeleteWelltest.Name = "btnDeleteWelltest"
        Me.btnDeleteWelltest.TabIndex = 18
        Me.btnDeleteWelltest.Text = "Delete"
        Me.btnDeleteWelltest.UseVisualStyleBackColor = True
        '
        'lblWelltestDate
        '
        Me.lblWelltestDate.Location = New System.Drawing.Point(118, 202)
        Me.lblWelltestDate.Size = New System.Drawing.Size(100, 17)
        Me.lblWelltestDate.Name = "lblWelltestDate"
        Me.lblWelltestDate.TabIndex = 19
        Me.lblWelltestDate.Text = ""
        Me.lblWelltestDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWelltestDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailyWellTest, "Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        '
        'chkNotForAllocation
        '
        Me.chkNotForAllocation.Location = New System.Drawing.Point(232, 202)
        Me.chkNotForAllocation.Size = New System.Drawing.Size(170, 19)
        Me.chkNotForAllocation.Name = "chkNotForAllocation"
        Me.chkNotForAllocation.TabIndex = 20
        Me.chkNotForAllocation.Properties.Caption = "Not For Allocation"
        Me.chkNotForAllocation.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "NotForAllocation", True))
        '
        'txtLP
        '
        Me.txtLP.Location = New System.Drawing.Point(364, 280)
        Me.txtLP.Size = New System.Drawing.Size(100, 20)
        Me.txtLP.Name = "txtLP"
        Me.txtLP.TabIndex = 21
        Me.txtLP.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "GasLinePressure", True))
        '
        'txtDiff
        '
        Me.txtDiff.Location = New System.Drawing.Point(590, 280)
        Me.txtDiff.Size = New System.Drawing.Size(100, 20)
        Me.txtDiff.Name = "txtDiff"
        Me.txtDiff.TabIndex = 22
        Me.txtDiff.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "GasDifferential", True))
        '
        'txtCoeff
        '
        Me.txtCoeff.Location = New System.Drawing.Point(118, 306)
        Me.txtCoeff.Size = New System.Drawing.Size(100, 20)
        Me.txtCoeff.Name = "txtCoeff"
        Me.txtCoeff.TabIndex = 23
        Me.txtCoeff.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "GasCoefficient", True))
        '
        'txtGasTemp
        '
        Me.txtGasTemp.Location = New System.Drawing.Point(344, 306)
        Me.txtGasTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtGasTemp.Name = "txtGasTemp"
        Me.txtGasTemp.TabIndex = 24
        Me.txtGasTemp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "GasTemperature", True))
        '
        'cboWelltestMeterType
        '
        Me.cboWelltestMeterType.Location = New System.Drawing.Point(118, 280)
        Me.cboWelltestMeterType.Size = New System.Drawing.Size(120, 20)
        Me.cboWelltestMeterType.Name = "cboWelltestMeterType"
        Me.cboWelltestMeterType.TabIndex = 25
        Me.cboWelltestMeterType.Properties.Items.AddRange(New Object() {"LINEAR", "SQ ROOT", "ELECT"})
        Me.cboWelltestMeterType.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "GasMeterType", True))
        '
        'txtMcfd
        '
        Me.txtMcfd.Location = New System.Drawing.Point(570, 306)
        Me.txtMcfd.Size = New System.Drawing.Size(100, 20)
        Me.txtMcfd.Name = "txtMcfd"
        Me.txtMcfd.TabIndex = 26
        Me.txtMcfd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "Mcfd", True))
        '
        'lblMcfd
        '
        Me.lblMcfd.Location = New System.Drawing.Point(118, 332)
        Me.lblMcfd.Size = New System.Drawing.Size(100, 17)
        Me.lblMcfd.Name = "lblMcfd"
        Me.lblMcfd.TabIndex = 27
        Me.lblMcfd.Text = ""
        Me.lblMcfd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        '
        'txtFluidLevel
        '
        Me.txtFluidLevel.Location = New System.Drawing.Point(344, 332)
        Me.txtFluidLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtFluidLevel.Name = "txtFluidLevel"
        Me.txtFluidLevel.TabIndex = 28
        Me.txtFluidLevel.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "FluidLevel", True))
        '
        'txtJtFluid
        '
        Me.txtJtFluid.Location = New System.Drawing.Point(570, 332)
        Me.txtJtFluid.Size = New System.Drawing.Size(100, 20)
        Me.txtJtFluid.Name = "txtJtFluid"
        Me.txtJtFluid.TabIndex = 29
        Me.txtJtFluid.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "JointsToFluid", True))
        '
        'txtTotalJoints
        '
        Me.txtTotalJoints.Location = New System.Drawing.Point(118, 358)
        Me.txtTotalJoints.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalJoints.Name = "txtTotalJoints"
        Me.txtTotalJoints.TabIndex = 30
        Me.txtTotalJoints.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "TotalJoints", True))
        '
        'txtPumpDepth2
        '
        Me.txtPumpDepth2.Location = New System.Drawing.Point(344, 358)
        Me.txtPumpDepth2.Size = New System.Drawing.Size(100, 20)
        Me.txtPumpDepth2.Name = "txtPumpDepth2"
        Me.txtPumpDepth2.TabIndex = 31
        Me.txtPumpDepth2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "PumpDepth", True))
        '
        'txtPumpSub
        '
        Me.txtPumpSub.Location = New System.Drawing.Point(570, 358)
        Me.txtPumpSub.Size = New System.Drawing.Size(100, 20)
        Me.txtPumpSub.Name = "txtPumpSub"
        Me.txtPumpSub.TabIndex = 32
        Me.txtPumpSub.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyWellTest, "PumpSubmergence", True))
        '
        'grdStatus
        '
        Me.grdStatus.Location = New System.Drawing.Point(6, 36)
        Me.grdStatus.Size = New System.Drawing.Size(700, 160)
        Me.grdStatus.Name = "grdStatus"
        Me.grdStatus.TabIndex = 7
        Me.grdStatus.DataSource = Me.m_bsDailyStatus
        Me.grdStatus.MainView = Me.gvStatus
        Me.grdStatus.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStatus})
        '
        'gvStatus
        '
        Me.gvStatus.Name = "gvStatus"
        Me.gvStatus.GridControl = Me.grdStatus
        Me.gvStatus.OptionsView.ColumnAutoWidth = False
        Me.gvStatus.OptionsView.ShowGroupPanel = False
        Me.gvStatus.OptionsBehavior.Editable = False
        '
        'btnSaveStatus
        '
        Me.btnSaveStatus.Location = New System.Drawing.Point(95, 6)
        Me.btnSaveStatus.Size = New System.Drawing.Size(75, 24)
        Me.btnSaveStatus.Name = "btnSaveStatus"
        Me.btnSaveStatus.TabIndex = 8
        Me.btnSaveStatus.Text = "Save"
        Me.btnSaveStatus.UseVisualStyleBackColor = True
        '
        'btnDeleteStatus
        '
        Me.btnDeleteStatus.Location = New System.Drawing.Point(184, 6)
        Me.btnDeleteStatus.Size = New System.Drawing.Size(75, 24)
        Me.btnDeleteStatus.Name = "btnDeleteStatus"
        Me.btnDeleteStatus.TabIndex = 9
        Me.btnDeleteStatus.Text = "Delete"
        Me.btnDeleteStatus.UseVisualStyleBackColor = True
        '
        'btnStatusClearCommentsAndReasons
        '
        Me.btnStatusClearCommentsAndReasons.Location = New System.Drawing.Point(6, 378)
        Me.btnStatusClearCommentsAndReasons.Size = New System.Drawing.Size(196, 24)
        Me.btnStatusClearCommentsAndReasons.Name = "btnStatusClearCommentsAndReasons"
        Me.btnStatusClearCommentsAndReasons.TabIndex = 10
        Me.btnStatusClearCommentsAndReasons.Text = "Clear Comments/Reasons"
        Me.btnStatusClearCommentsAndReasons.UseVisualStyleBackColor = True
        '
        'txtStatusTbgPres
        '
        Me.txtStatusTbgPres.Location = New System.Drawing.Point(118, 228)
        Me.txtStatusTbgPres.Size = New System.Drawing.Size(100, 20)
        Me.txtStatusTbgPres.Name = "txtStatusTbgPres"
        Me.txtStatusTbgPres.TabIndex = 11
        Me.txtStatusTbgPres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyStatus, "TbgPressure", True))
        '
        'txtStatusCsgPres
        '
        Me.txtStatusCsgPres.Location = New System.Drawing.Point(344, 228)
        Me.txtStatusCsgPres.Size = New System.Drawing.Size(100, 20)
        Me.txtStatusCsgPres.Name = "txtStatusCsgPres"
        Me.txtStatusCsgPres.TabIndex = 12
        Me.txtStatusCsgPres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyStatus, "CsgPressure", True))
        '
        'txtStatusChoke
        '
        Me.txtStatusChoke.Location = New System.Drawing.Point(118, 254)
        Me.txtStatusChoke.Size = New System.Drawing.Size(100, 20)
        Me.txtStatusChoke.Name = "txtStatusChoke"
        Me.txtStatusChoke.TabIndex = 13
        Me.txtStatusChoke.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyStatus, "Choke", True))
        '
        'txtStatusSiPres
        '
        Me.txtStatusSiPres.Location = New System.Drawing.Point(344, 254)
        Me.txtStatusSiPres.Size = New System.Drawing.Size(100, 20)
        Me.txtStatusSiPres.Name = "txtStatusSiPres"
        Me.txtStatusSiPres.TabIndex = 14
        Me.txtStatusSiPres.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyStatus, "ShutInPressure", True))
        '
        'txtStatusSIHours
        '
        Me.txtStatusSIHours.Location = New System.Drawing.Point(118, 280)
        Me.txtStatusSIHours.Size = New System.Drawing.Size(100, 20)
        Me.txtStatusSIHours.Name = "txtStatusSIHours"
        Me.txtStatusSIHours.TabIndex = 15
        Me.txtStatusSIHours.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyStatus, "ShutInHours", True))
        '
        'txtStatusDownTime
        '
        Me.txtStatusDownTime.Location = New System.Drawing.Point(344, 280)
        Me.txtStatusDownTime.Size = New System.Drawing.Size(100, 20)
        Me.txtStatusDownTime.Name = "txtStatusDownTime"
        Me.txtStatusDownTime.TabIndex = 16
        Me.txtStatusDownTime.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyStatus, "Downtime", True))
        '
        'txtStatusComment
        '
        Me.txtStatusComment.Location = New System.Drawing.Point(344, 332)
        Me.txtStatusComment.Size = New System.Drawing.Size(300, 40)
        Me.txtStatusComment.Name = "txtStatusComment"
        Me.txtStatusComment.TabIndex = 17
        Me.txtStatusComment.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyStatus, "Comments", True))
        '
        'lblStatusDowntimeReason1
        '
        Me.lblStatusDowntimeReason1.Location = New System.Drawing.Point(6, 309)
        Me.lblStatusDowntimeReason1.Size = New System.Drawing.Size(108, 17)
        Me.lblStatusDowntimeReason1.Name = "lblStatusDowntimeReason1"
        Me.lblStatusDowntimeReason1.TabIndex = 18
        Me.lblStatusDowntimeReason1.Text = "Reason 1:"
        '
        'lblStatusDowntimeReason2
        '
        Me.lblStatusDowntimeReason2.Location = New System.Drawing.Point(292, 309)
        Me.lblStatusDowntimeReason2.Size = New System.Drawing.Size(108, 17)
        Me.lblStatusDowntimeReason2.Name = "lblStatusDowntimeReason2"
        Me.lblStatusDowntimeReason2.TabIndex = 19
        Me.lblStatusDowntimeReason2.Text = "Reason 2:"
        '
        'grpDailyOtherDaily
        '
        Me.grpDailyOtherDaily.Controls.Add(Me.Label421)
        Me.grpDailyOtherDaily.Controls.Add(Me.txtDailyOtherDailySPGW)
        Me.grpDailyOtherDaily.Controls.Add(Me.Label422)
        Me.grpDailyOtherDaily.Controls.Add(Me.txtDailyOtherDailyEMeter)
        Me.grpDailyOtherDaily.Controls.Add(Me.Label423)
        Me.grpDailyOtherDaily.Controls.Add(Me.txtDailyOtherDailySPM)
        Me.grpDailyOtherDaily.Controls.Add(Me.Label424)
        Me.grpDailyOtherDaily.Controls.Add(Me.txtDailyOtherDailyPlunger)
        Me.grpDailyOtherDaily.Location = New System.Drawing.Point(6, 6)
        Me.grpDailyOtherDaily.Size = New System.Drawing.Size(238, 128)
        Me.grpDailyOtherDaily.Name = "grpDailyOtherDaily"
        Me.grpDailyOtherDaily.TabIndex = 0
        Me.grpDailyOtherDaily.Text = "Daily"
        '
        'grpDailyOtherMonthly
        '
        Me.grpDailyOtherMonthly.Controls.Add(Me.Label425)
        Me.grpDailyOtherMonthly.Controls.Add(Me.txtDailyOtherMonthlyEMeter)
        Me.grpDailyOtherMonthly.Controls.Add(Me.Label426)
        Me.grpDailyOtherMonthly.Controls.Add(Me.txtDailyOtherMonthlyGaugeNotes)
        Me.grpDailyOtherMonthly.Location = New System.Drawing.Point(258, 6)
        Me.grpDailyOtherMonthly.Size = New System.Drawing.Size(438, 116)
        Me.grpDailyOtherMonthly.Name = "grpDailyOtherMonthly"
        Me.grpDailyOtherMonthly.TabIndex = 1
        Me.grpDailyOtherMonthly.Text = "Monthly"
        '
        'txtDailyOtherDailySPGW
        '
        Me.txtDailyOtherDailySPGW.Location = New System.Drawing.Point(120, 20)
        Me.txtDailyOtherDailySPGW.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyOtherDailySPGW.Name = "txtDailyOtherDailySPGW"
        Me.txtDailyOtherDailySPGW.TabIndex = 0
        Me.txtDailyOtherDailySPGW.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyOtherDaily, "SPGW", True))
        '
        'txtDailyOtherDailyEMeter
        '
        Me.txtDailyOtherDailyEMeter.Location = New System.Drawing.Point(120, 46)
        Me.txtDailyOtherDailyEMeter.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyOtherDailyEMeter.Name = "txtDailyOtherDailyEMeter"
        Me.txtDailyOtherDailyEMeter.TabIndex = 1
        Me.txtDailyOtherDailyEMeter.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyOtherDaily, "EMeter", True))
        '
        'txtDailyOtherDailySPM
        '
        Me.txtDailyOtherDailySPM.Location = New System.Drawing.Point(120, 72)
        Me.txtDailyOtherDailySPM.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyOtherDailySPM.Name = "txtDailyOtherDailySPM"
        Me.txtDailyOtherDailySPM.TabIndex = 2
        Me.txtDailyOtherDailySPM.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyOtherDaily, "SPM", True))
        '
        'txtDailyOtherDailyPlunger
        '
        Me.txtDailyOtherDailyPlunger.Location = New System.Drawing.Point(120, 98)
        Me.txtDailyOtherDailyPlunger.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyOtherDailyPlunger.Name = "txtDailyOtherDailyPlunger"
        Me.txtDailyOtherDailyPlunger.TabIndex = 3
        Me.txtDailyOtherDailyPlunger.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyOtherDaily, "Plunger", True))
        '
        'txtDailyOtherMonthlyEMeter
        '
        Me.txtDailyOtherMonthlyEMeter.Location = New System.Drawing.Point(120, 20)
        Me.txtDailyOtherMonthlyEMeter.Size = New System.Drawing.Size(100, 20)
        Me.txtDailyOtherMonthlyEMeter.Name = "txtDailyOtherMonthlyEMeter"
        Me.txtDailyOtherMonthlyEMeter.TabIndex = 0
        Me.txtDailyOtherMonthlyEMeter.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyOtherMonthly, "EMeter", True))
        '
        'txtDailyOtherMonthlyGaugeNotes
        '
        Me.txtDailyOtherMonthlyGaugeNotes.Location = New System.Drawing.Point(120, 46)
        Me.txtDailyOtherMonthlyGaugeNotes.Size = New System.Drawing.Size(300, 60)
        Me.txtDailyOtherMonthlyGaugeNotes.Name = "txtDailyOtherMonthlyGaugeNotes"
        Me.txtDailyOtherMonthlyGaugeNotes.TabIndex = 1
        Me.txtDailyOtherMonthlyGaugeNotes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyOtherMonthly, "GaugeNotes", True))
        '
        'pnlLeaseButtons
        '
        Me.pnlLeaseButtons.Controls.Add(Me.m_btnAddLease)
        Me.pnlLeaseButtons.Controls.Add(Me.m_btnSaveLease)
        Me.pnlLeaseButtons.Controls.Add(Me.m_btnDeleteLease)
        Me.pnlLeaseButtons.Controls.Add(Me.btnLeaseFirst)
        Me.pnlLeaseButtons.Controls.Add(Me.btnLeaseUp)
        Me.pnlLeaseButtons.Controls.Add(Me.btnLeaseDown)
        Me.pnlLeaseButtons.Controls.Add(Me.btnLeaseLast)
        Me.pnlLeaseButtons.Controls.Add(Me.btnLeaseAlpha)
        Me.pnlLeaseButtons.Controls.Add(Me.lblGaugeSheetStartDate)
        Me.pnlLeaseButtons.Controls.Add(Me.seGaugeSheetStartDay)
        Me.pnlLeaseButtons.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlLeaseButtons.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeaseButtons.Size = New System.Drawing.Size(949, 40)
        Me.pnlLeaseButtons.Name = "pnlLeaseButtons"
        Me.pnlLeaseButtons.TabIndex = 1
        '
        'm_btnAddLease
        '
        Me.m_btnAddLease.Location = New System.Drawing.Point(6, 6)
        Me.m_btnAddLease.Size = New System.Drawing.Size(75, 24)
        Me.m_btnAddLease.Name = "m_btnAddLease"
        Me.m_btnAddLease.TabIndex = 3
        Me.m_btnAddLease.Text = "Add"
        Me.m_btnAddLease.UseVisualStyleBackColor = True
        '
        'm_btnSaveLease
        '
        Me.m_btnSaveLease.Location = New System.Drawing.Point(95, 6)
        Me.m_btnSaveLease.Size = New System.Drawing.Size(75, 24)
        Me.m_btnSaveLease.Name = "m_btnSaveLease"
        Me.m_btnSaveLease.TabIndex = 4
        Me.m_btnSaveLease.Text = "Save"
        Me.m_btnSaveLease.UseVisualStyleBackColor = True
        '
        'm_btnDeleteLease
        '
        Me.m_btnDeleteLease.Location = New System.Drawing.Point(184, 6)
        Me.m_btnDeleteLease.Size = New System.Drawing.Size(75, 24)
        Me.m_btnDeleteLease.Name = "m_btnDeleteLease"
        Me.m_btnDeleteLease.TabIndex = 5
        Me.m_btnDeleteLease.Text = "Delete"
        Me.m_btnDeleteLease.UseVisualStyleBackColor = True
        '
        'btnLeaseFirst
        '
        Me.btnLeaseFirst.Location = New System.Drawing.Point(273, 6)
        Me.btnLeaseFirst.Size = New System.Drawing.Size(75, 24)
        Me.btnLeaseFirst.Name = "btnLeaseFirst"
        Me.btnLeaseFirst.TabIndex = 6
        Me.btnLeaseFirst.Text = "First"
        Me.btnLeaseFirst.UseVisualStyleBackColor = True
        '
        'btnLeaseUp
        '
        Me.btnLeaseUp.Location = New System.Drawing.Point(362, 6)
        Me.btnLeaseUp.Size = New System.Drawing.Size(75, 24)
        Me.btnLeaseUp.Name = "btnLeaseUp"
        Me.btnLeaseUp.TabIndex = 7
        Me.btnLeaseUp.Text = "Up"
        Me.btnLeaseUp.UseVisualStyleBackColor = True
        '
        'btnLeaseDown
        '
        Me.btnLeaseDown.Location = New System.Drawing.Point(451, 6)
        Me.btnLeaseDown.Size = New System.Drawing.Size(75, 24)
        Me.btnLeaseDown.Name = "btnLeaseDown"
        Me.btnLeaseDown.TabIndex = 8
        Me.btnLeaseDown.Text = "Down"
        Me.btnLeaseDown.UseVisualStyleBackColor = True
        '
        'btnLeaseLast
        '
        Me.btnLeaseLast.Location = New System.Drawing.Point(540, 6)
        Me.btnLeaseLast.Size = New System.Drawing.Size(75, 24)
        Me.btnLeaseLast.Name = "btnLeaseLast"
        Me.btnLeaseLast.TabIndex = 9
        Me.btnLeaseLast.Text = "Last"
        Me.btnLeaseLast.UseVisualStyleBackColor = True
        '
        'grdLease
        '
        Me.grdLease.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdLease.Size = New System.Drawing.Size(700, 160)
        Me.grdLease.Name = "grdLease"
        Me.grdLease.TabIndex = 0
        Me.grdLease.DataSource = Me.m_bsLeaseSummary
        Me.grdLease.MainView = Me.gvLeaseSummary
        Me.grdLease.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLeaseSummary})
        '
        'gvLeaseSummary
        '
        Me.gvLeaseSummary.Name = "gvLeaseSummary"
        Me.gvLeaseSummary.GridControl = Me.grdLease
        Me.gvLeaseSummary.OptionsView.ColumnAutoWidth = False
        Me.gvLeaseSummary.OptionsView.ShowGroupPanel = False
        '
        'txtLeaseNotes
        '
        Me.txtLeaseNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLeaseNotes.Size = New System.Drawing.Size(300, 60)
        Me.txtLeaseNotes.Name = "txtLeaseNotes"
        Me.txtLeaseNotes.TabIndex = 0
        Me.txtLeaseNotes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsLeaseSummary, "LeaseNotes", True))
        '
        'tpEquipPumpingUnit
        '
        Me.tpEquipPumpingUnit.Controls.Add(Me.Label435)
        Me.tpEquipPumpingUnit.Controls.Add(Me.cboEquipmentPumpingUnitDate)
        Me.tpEquipPumpingUnit.Controls.Add(Me.btnAddPumpingUnit)
        Me.tpEquipPumpingUnit.Controls.Add(Me.btnSavePumpingUnit)
        Me.tpEquipPumpingUnit.Controls.Add(Me.btnDeletePumpingUnit)
        Me.tpEquipPumpingUnit.Controls.Add(Me.grpPumpingUnitPumpingSpecifications)
        Me.tpEquipPumpingUnit.Controls.Add(Me.grpEquipPumpingUnitDriver)
        Me.tpEquipPumpingUnit.Controls.Add(Me.Label452)
        Me.tpEquipPumpingUnit.Controls.Add(Me.PumpingUnitNotesMemoEdit)
        Me.tpEquipPumpingUnit.AutoScroll = True
        Me.tpEquipPumpingUnit.Name = "tpEquipPumpingUnit"
        Me.tpEquipPumpingUnit.Text = "Pumping Unit"
        '
        'tpEquipPlunger
        '
        Me.tpEquipPlunger.Controls.Add(Me.pnlEquipmentPlunger)
        Me.tpEquipPlunger.Name = "tpEquipPlunger"
        Me.tpEquipPlunger.Text = "Plunger"
        '
        'tpEquipCompressor
        '
        Me.tpEquipCompressor.Controls.Add(Me.Label460)
        Me.tpEquipCompressor.Controls.Add(Me.cboEquipmentCompressorDate)
        Me.tpEquipCompressor.Controls.Add(Me.btnAddCompressor)
        Me.tpEquipCompressor.Controls.Add(Me.btnSaveCompressor)
        Me.tpEquipCompressor.Controls.Add(Me.btnDeleteCompressor)
        Me.tpEquipCompressor.Controls.Add(Me.Label461)
        Me.tpEquipCompressor.Controls.Add(Me.txtCompressorType)
        Me.tpEquipCompressor.Controls.Add(Me.Label462)
        Me.tpEquipCompressor.Controls.Add(Me.txtCompressorUnitNo)
        Me.tpEquipCompressor.Controls.Add(Me.Label463)
        Me.tpEquipCompressor.Controls.Add(Me.dtpEquipCompressorLastOilChange)
        Me.tpEquipCompressor.Controls.Add(Me.Label464)
        Me.tpEquipCompressor.Controls.Add(Me.dtpEquipCompressorLastOverhaul)
        Me.tpEquipCompressor.Controls.Add(Me.grpEquipCompressorDriver)
        Me.tpEquipCompressor.Controls.Add(Me.pnlEquipCompressorRecipInfo)
        Me.tpEquipCompressor.Controls.Add(Me.Label487)
        Me.tpEquipCompressor.Controls.Add(Me.CompressorNotesMemoEdit)
        Me.tpEquipCompressor.AutoScroll = True
        Me.tpEquipCompressor.Name = "tpEquipCompressor"
        Me.tpEquipCompressor.Text = "Compressor"
        '
        'tpEquipSubPump
        '
        Me.tpEquipSubPump.Controls.Add(Me.pnlEquipSubPump)
        Me.tpEquipSubPump.Name = "tpEquipSubPump"
        Me.tpEquipSubPump.Text = "Sub Pump"
        '
        'tpEquipWell
        '
        Me.tpEquipWell.Controls.Add(Me.Label496)
        Me.tpEquipWell.Controls.Add(Me.cboEquipmentWellDate)
        Me.tpEquipWell.Controls.Add(Me.btnAddEquipWell)
        Me.tpEquipWell.Controls.Add(Me.btnSaveEquipWell)
        Me.tpEquipWell.Controls.Add(Me.btnDeleteEquipWell)
        Me.tpEquipWell.Controls.Add(Me.grpEquipWell)
        Me.tpEquipWell.AutoScroll = True
        Me.tpEquipWell.Name = "tpEquipWell"
        Me.tpEquipWell.Text = "Well"
        '
        'tpEquipNotes
        '
        Me.tpEquipNotes.Controls.Add(Me.pnlEquipNotes)
        Me.tpEquipNotes.Name = "tpEquipNotes"
        Me.tpEquipNotes.Text = "Notes"
        '
        'pnlEquipDataCollected
        '
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxGasMeter)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxTanks)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxWellhead)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxRunTickets)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxWaterHauls)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxWaterMeter)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxCompressor)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxPlunger)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxDehydrator)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxWellTest)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxStatus)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxOther)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_cboxShowLoadWater)
        Me.pnlEquipDataCollected.Controls.Add(Me.rgMeterType)
        Me.pnlEquipDataCollected.Controls.Add(Me.m_gboxRequiredWelltest)
        Me.pnlEquipDataCollected.Controls.Add(Me.btnSaveDataCollected)
        Me.pnlEquipDataCollected.AutoScroll = True
        Me.pnlEquipDataCollected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlEquipDataCollected.Size = New System.Drawing.Size(906, 200)
        Me.pnlEquipDataCollected.Name = "pnlEquipDataCollected"
        Me.pnlEquipDataCollected.TabIndex = 0
        '
        'm_cboxRunTickets
        '
        Me.m_cboxRunTickets.Location = New System.Drawing.Point(6, 32)
        Me.m_cboxRunTickets.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxRunTickets.Name = "m_cboxRunTickets"
        Me.m_cboxRunTickets.TabIndex = 3
        Me.m_cboxRunTickets.Text = "Run Tickets"
        Me.m_cboxRunTickets.UseVisualStyleBackColor = True
        Me.m_cboxRunTickets.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "EquipDatRunTickets", True))
        '
        'm_cboxWellTest
        '
        Me.m_cboxWellTest.Location = New System.Drawing.Point(6, 84)
        Me.m_cboxWellTest.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxWellTest.Name = "m_cboxWellTest"
        Me.m_cboxWellTest.TabIndex = 4
        Me.m_cboxWellTest.Text = "Well Test"
        Me.m_cboxWellTest.UseVisualStyleBackColor = True
        Me.m_cboxWellTest.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "EquipDatWellTest", True))
        '
        'm_gboxRequiredWelltest
        '
        Me.m_gboxRequiredWelltest.Controls.Add(Me.m_cboxWelltestOilReq)
        Me.m_gboxRequiredWelltest.Controls.Add(Me.m_cboxWelltestWaterReq)
        Me.m_gboxRequiredWelltest.Controls.Add(Me.m_cboxWelltestGasReq)
        Me.m_gboxRequiredWelltest.Location = New System.Drawing.Point(384, 110)
        Me.m_gboxRequiredWelltest.Size = New System.Drawing.Size(504, 50)
        Me.m_gboxRequiredWelltest.Name = "m_gboxRequiredWelltest"
        Me.m_gboxRequiredWelltest.TabIndex = 5
        Me.m_gboxRequiredWelltest.Text = "Required Welltest"
        Me.m_gboxRequiredWelltest.Visible = False
        '
        'm_cboxGasMeter
        '
        Me.m_cboxGasMeter.Location = New System.Drawing.Point(6, 6)
        Me.m_cboxGasMeter.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxGasMeter.Name = "m_cboxGasMeter"
        Me.m_cboxGasMeter.TabIndex = 6
        Me.m_cboxGasMeter.Text = "Gas Meter"
        Me.m_cboxGasMeter.UseVisualStyleBackColor = True
        Me.m_cboxGasMeter.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "EquipDatGasMeter", True))
        '
        'm_cboxTanks
        '
        Me.m_cboxTanks.Location = New System.Drawing.Point(170, 6)
        Me.m_cboxTanks.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxTanks.Name = "m_cboxTanks"
        Me.m_cboxTanks.TabIndex = 7
        Me.m_cboxTanks.Text = "Tanks"
        Me.m_cboxTanks.UseVisualStyleBackColor = True
        Me.m_cboxTanks.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "EquipDatTanks", True))
        '
        'm_cboxWellhead
        '
        Me.m_cboxWellhead.Location = New System.Drawing.Point(334, 6)
        Me.m_cboxWellhead.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxWellhead.Name = "m_cboxWellhead"
        Me.m_cboxWellhead.TabIndex = 8
        Me.m_cboxWellhead.Text = "Wellhead"
        Me.m_cboxWellhead.UseVisualStyleBackColor = True
        Me.m_cboxWellhead.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "EquipDatWellhead", True))
        '
        'm_cboxWaterHauls
        '
        Me.m_cboxWaterHauls.Location = New System.Drawing.Point(170, 32)
        Me.m_cboxWaterHauls.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxWaterHauls.Name = "m_cboxWaterHauls"
        Me.m_cboxWaterHauls.TabIndex = 9
        Me.m_cboxWaterHauls.Text = "Water Hauls"
        Me.m_cboxWaterHauls.UseVisualStyleBackColor = True
        Me.m_cboxWaterHauls.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "EquipDatWaterHauls", True))
        '
        'm_cboxCompressor
        '
        Me.m_cboxCompressor.Location = New System.Drawing.Point(6, 58)
        Me.m_cboxCompressor.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxCompressor.Name = "m_cboxCompressor"
        Me.m_cboxCompressor.TabIndex = 10
        Me.m_cboxCompressor.Text = "Compressor"
        Me.m_cboxCompressor.UseVisualStyleBackColor = True
        Me.m_cboxCompressor.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "EquipDatCompressor", True))
        '
        'm_cboxPlunger
        '
        Me.m_cboxPlunger.Location = New System.Drawing.Point(170, 58)
        Me.m_cboxPlunger.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxPlunger.Name = "m_cboxPlunger"
        Me.m_cboxPlunger.TabIndex = 11
        Me.m_cboxPlunger.Text = "Plunger"
        Me.m_cboxPlunger.UseVisualStyleBackColor = True
        Me.m_cboxPlunger.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "EquipDatPlunger", True))
        '
        'm_cboxDehydrator
        '
        Me.m_cboxDehydrator.Location = New System.Drawing.Point(334, 58)
        Me.m_cboxDehydrator.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxDehydrator.Name = "m_cboxDehydrator"
        Me.m_cboxDehydrator.TabIndex = 12
        Me.m_cboxDehydrator.Text = "Dehydrator"
        Me.m_cboxDehydrator.UseVisualStyleBackColor = True
        Me.m_cboxDehydrator.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "EquipDatDehydrator", True))
        '
        'm_cboxStatus
        '
        Me.m_cboxStatus.Location = New System.Drawing.Point(170, 84)
        Me.m_cboxStatus.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxStatus.Name = "m_cboxStatus"
        Me.m_cboxStatus.TabIndex = 13
        Me.m_cboxStatus.Text = "Status"
        Me.m_cboxStatus.UseVisualStyleBackColor = True
        Me.m_cboxStatus.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "EquipDatStatus", True))
        '
        'm_cboxOther
        '
        Me.m_cboxOther.Location = New System.Drawing.Point(334, 84)
        Me.m_cboxOther.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxOther.Name = "m_cboxOther"
        Me.m_cboxOther.TabIndex = 14
        Me.m_cboxOther.Text = "Other"
        Me.m_cboxOther.UseVisualStyleBackColor = True
        Me.m_cboxOther.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "EquipDatOther", True))
        '
        'm_cboxShowLoadWater
        '
        Me.m_cboxShowLoadWater.Location = New System.Drawing.Point(6, 110)
        Me.m_cboxShowLoadWater.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxShowLoadWater.Name = "m_cboxShowLoadWater"
        Me.m_cboxShowLoadWater.TabIndex = 15
        Me.m_cboxShowLoadWater.Text = "Show Load Water"
        Me.m_cboxShowLoadWater.UseVisualStyleBackColor = True
        Me.m_cboxShowLoadWater.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "ShowLoadWater", True))
        '
        'm_cboxWelltestOilReq
        '
        Me.m_cboxWelltestOilReq.Location = New System.Drawing.Point(8, 20)
        Me.m_cboxWelltestOilReq.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxWelltestOilReq.Name = "m_cboxWelltestOilReq"
        Me.m_cboxWelltestOilReq.TabIndex = 0
        Me.m_cboxWelltestOilReq.Text = "Oil"
        Me.m_cboxWelltestOilReq.UseVisualStyleBackColor = True
        Me.m_cboxWelltestOilReq.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "WelltestOilReq", True))
        '
        'm_cboxWelltestWaterReq
        '
        Me.m_cboxWelltestWaterReq.Location = New System.Drawing.Point(172, 20)
        Me.m_cboxWelltestWaterReq.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxWelltestWaterReq.Name = "m_cboxWelltestWaterReq"
        Me.m_cboxWelltestWaterReq.TabIndex = 1
        Me.m_cboxWelltestWaterReq.Text = "Water"
        Me.m_cboxWelltestWaterReq.UseVisualStyleBackColor = True
        Me.m_cboxWelltestWaterReq.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "WelltestWaterReq", True))
        '
        'm_cboxWelltestGasReq
        '
        Me.m_cboxWelltestGasReq.Location = New System.Drawing.Point(336, 20)
        Me.m_cboxWelltestGasReq.Size = New System.Drawing.Size(150, 20)
        Me.m_cboxWelltestGasReq.Name = "m_cboxWelltestGasReq"
        Me.m_cboxWelltestGasReq.TabIndex = 2
        Me.m_cboxWelltestGasReq.Text = "Gas"
        Me.m_cboxWelltestGasReq.UseVisualStyleBackColor = True
        Me.m_cboxWelltestGasReq.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.m_bsEquipmentDataCollected, "WelltestGasReq", True))
        '
        'cboEquipGasMeterTapType
        '
        Me.cboEquipGasMeterTapType.Location = New System.Drawing.Point(848, 6)
        Me.cboEquipGasMeterTapType.Size = New System.Drawing.Size(150, 21)
        Me.cboEquipGasMeterTapType.Name = "cboEquipGasMeterTapType"
        Me.cboEquipGasMeterTapType.TabIndex = 44
        Me.cboEquipGasMeterTapType.DataSource = Me.m_bsTapTypeLookup
        Me.cboEquipGasMeterTapType.DisplayMember = "LookupCode"
        Me.cboEquipGasMeterTapType.ValueMember = "LookupCode"
        Me.cboEquipGasMeterTapType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEquipGasMeterTapType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.m_bsEquipmentGasMeter, "TapType", True))
        '
        'chkEquipGasMeterShowSpot
        '
        Me.chkEquipGasMeterShowSpot.Location = New System.Drawing.Point(6, 141)
        Me.chkEquipGasMeterShowSpot.Size = New System.Drawing.Size(170, 19)
        Me.chkEquipGasMeterShowSpot.Name = "chkEquipGasMeterShowSpot"
        Me.chkEquipGasMeterShowSpot.TabIndex = 45
        Me.chkEquipGasMeterShowSpot.Properties.Caption = "Show Spot Rate"
        Me.chkEquipGasMeterShowSpot.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "ShowSpot", True))
        '
        'chkEquipGasMeterShowScada
        '
        Me.chkEquipGasMeterShowScada.Location = New System.Drawing.Point(190, 141)
        Me.chkEquipGasMeterShowScada.Size = New System.Drawing.Size(170, 19)
        Me.chkEquipGasMeterShowScada.Name = "chkEquipGasMeterShowScada"
        Me.chkEquipGasMeterShowScada.TabIndex = 46
        Me.chkEquipGasMeterShowScada.Properties.Caption = "Show SCADA"
        Me.chkEquipGasMeterShowScada.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentGasMeter, "ShowScada", True))
        '
        'Width2
        '
        Me.Width2.Name = "Width2"
        Me.Width2.DataPropertyName = "Width"
        Me.Width2.HeaderText = "Width"
        Me.Width2.Name = "Width2"
        '
        'Height2
        '
        Me.Height2.Name = "Height2"
        Me.Height2.DataPropertyName = "Height"
        Me.Height2.HeaderText = "Height"
        Me.Height2.Name = "Height2"
        '
        'BarrelsPerInch
        '
        Me.BarrelsPerInch.Name = "BarrelsPerInch"
        Me.BarrelsPerInch.DataPropertyName = "BblPerInch"
        Me.BarrelsPerInch.HeaderText = "Bbl/Inch"
        Me.BarrelsPerInch.Name = "BarrelsPerInch"
        '
        'PurchaseNumber
        '
        Me.PurchaseNumber.Name = "PurchaseNumber"
        Me.PurchaseNumber.DataPropertyName = "PurchaseNo"
        Me.PurchaseNumber.HeaderText = "Purchase #"
        Me.PurchaseNumber.Name = "PurchaseNumber"
        '
        'PumpingUnitMakeTextEdit
        '
        Me.PumpingUnitMakeTextEdit.Location = New System.Drawing.Point(120, 20)
        Me.PumpingUnitMakeTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.PumpingUnitMakeTextEdit.Name = "PumpingUnitMakeTextEdit"
        Me.PumpingUnitMakeTextEdit.TabIndex = 1
        Me.PumpingUnitMakeTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitMake", True))
        '
        'PumpingUnitDesignationTextEdit
        '
        Me.PumpingUnitDesignationTextEdit.Location = New System.Drawing.Point(346, 20)
        Me.PumpingUnitDesignationTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.PumpingUnitDesignationTextEdit.Name = "PumpingUnitDesignationTextEdit"
        Me.PumpingUnitDesignationTextEdit.TabIndex = 2
        Me.PumpingUnitDesignationTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitDesignation", True))
        '
        'PumpingUnitStrokeLengthTextEdit
        '
        Me.PumpingUnitStrokeLengthTextEdit.Location = New System.Drawing.Point(120, 46)
        Me.PumpingUnitStrokeLengthTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.PumpingUnitStrokeLengthTextEdit.Name = "PumpingUnitStrokeLengthTextEdit"
        Me.PumpingUnitStrokeLengthTextEdit.TabIndex = 3
        Me.PumpingUnitStrokeLengthTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitStrokeLength", True))
        '
        'PumpingUnitStrokePerMinTextEdit
        '
        Me.PumpingUnitStrokePerMinTextEdit.Location = New System.Drawing.Point(346, 46)
        Me.PumpingUnitStrokePerMinTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.PumpingUnitStrokePerMinTextEdit.Name = "PumpingUnitStrokePerMinTextEdit"
        Me.PumpingUnitStrokePerMinTextEdit.TabIndex = 4
        Me.PumpingUnitStrokePerMinTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitStrokePerMin", True))
        '
        'PumpingUnitPumpDiameterTextEdit
        '
        Me.PumpingUnitPumpDiameterTextEdit.Location = New System.Drawing.Point(120, 72)
        Me.PumpingUnitPumpDiameterTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.PumpingUnitPumpDiameterTextEdit.Name = "PumpingUnitPumpDiameterTextEdit"
        Me.PumpingUnitPumpDiameterTextEdit.TabIndex = 5
        Me.PumpingUnitPumpDiameterTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitPumpDiameter", True))
        '
        'PumpingUnitPumpDepthTextEdit
        '
        Me.PumpingUnitPumpDepthTextEdit.Location = New System.Drawing.Point(346, 72)
        Me.PumpingUnitPumpDepthTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.PumpingUnitPumpDepthTextEdit.Name = "PumpingUnitPumpDepthTextEdit"
        Me.PumpingUnitPumpDepthTextEdit.TabIndex = 6
        Me.PumpingUnitPumpDepthTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentPumpingUnit, "PumpingUnitPumpDepth", True))
        '
        'CompressorMakeTextEdit
        '
        Me.CompressorMakeTextEdit.Location = New System.Drawing.Point(118, 6)
        Me.CompressorMakeTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CompressorMakeTextEdit.Name = "CompressorMakeTextEdit"
        Me.CompressorMakeTextEdit.TabIndex = 0
        Me.CompressorMakeTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorMake", True))
        '
        'CompressorModelTextEdit
        '
        Me.CompressorModelTextEdit.Location = New System.Drawing.Point(344, 6)
        Me.CompressorModelTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CompressorModelTextEdit.Name = "CompressorModelTextEdit"
        Me.CompressorModelTextEdit.TabIndex = 1
        Me.CompressorModelTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorModel", True))
        '
        'CompressorStrokeTextEdit
        '
        Me.CompressorStrokeTextEdit.Location = New System.Drawing.Point(570, 6)
        Me.CompressorStrokeTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CompressorStrokeTextEdit.Name = "CompressorStrokeTextEdit"
        Me.CompressorStrokeTextEdit.TabIndex = 2
        Me.CompressorStrokeTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorStroke", True))
        '
        'CompressorMaxRPMTextEdit
        '
        Me.CompressorMaxRPMTextEdit.Location = New System.Drawing.Point(118, 32)
        Me.CompressorMaxRPMTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CompressorMaxRPMTextEdit.Name = "CompressorMaxRPMTextEdit"
        Me.CompressorMaxRPMTextEdit.TabIndex = 3
        Me.CompressorMaxRPMTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorMaxRPM", True))
        '
        'CompressorCylStage1DiaTextEdit
        '
        Me.CompressorCylStage1DiaTextEdit.Location = New System.Drawing.Point(344, 32)
        Me.CompressorCylStage1DiaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CompressorCylStage1DiaTextEdit.Name = "CompressorCylStage1DiaTextEdit"
        Me.CompressorCylStage1DiaTextEdit.TabIndex = 4
        Me.CompressorCylStage1DiaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorCylStage1Dia", True))
        '
        'CompressorCylStage1NumberTextEdit
        '
        Me.CompressorCylStage1NumberTextEdit.Location = New System.Drawing.Point(118, 58)
        Me.CompressorCylStage1NumberTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CompressorCylStage1NumberTextEdit.Name = "CompressorCylStage1NumberTextEdit"
        Me.CompressorCylStage1NumberTextEdit.TabIndex = 5
        Me.CompressorCylStage1NumberTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorCylStage1Number", True))
        '
        'CompressorCylStage2DiaTextEdit
        '
        Me.CompressorCylStage2DiaTextEdit.Location = New System.Drawing.Point(344, 58)
        Me.CompressorCylStage2DiaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CompressorCylStage2DiaTextEdit.Name = "CompressorCylStage2DiaTextEdit"
        Me.CompressorCylStage2DiaTextEdit.TabIndex = 6
        Me.CompressorCylStage2DiaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorCylStage2Dia", True))
        '
        'CompressorCylStage2NumberTextEdit
        '
        Me.CompressorCylStage2NumberTextEdit.Location = New System.Drawing.Point(118, 84)
        Me.CompressorCylStage2NumberTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CompressorCylStage2NumberTextEdit.Name = "CompressorCylStage2NumberTextEdit"
        Me.CompressorCylStage2NumberTextEdit.TabIndex = 7
        Me.CompressorCylStage2NumberTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorCylStage2Number", True))
        '
        'CompressorCylStage3DiaTextEdit
        '
        Me.CompressorCylStage3DiaTextEdit.Location = New System.Drawing.Point(344, 84)
        Me.CompressorCylStage3DiaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CompressorCylStage3DiaTextEdit.Name = "CompressorCylStage3DiaTextEdit"
        Me.CompressorCylStage3DiaTextEdit.TabIndex = 8
        Me.CompressorCylStage3DiaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorCylStage3Dia", True))
        '
        'CompressorCylStage3NumberTextEdit
        '
        Me.CompressorCylStage3NumberTextEdit.Location = New System.Drawing.Point(118, 110)
        Me.CompressorCylStage3NumberTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CompressorCylStage3NumberTextEdit.Name = "CompressorCylStage3NumberTextEdit"
        Me.CompressorCylStage3NumberTextEdit.TabIndex = 9
        Me.CompressorCylStage3NumberTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorCylStage3Number", True))
        '
        'CompressorCylStage1TypeLookUpEdit
        '
        Me.CompressorCylStage1TypeLookUpEdit.Location = New System.Drawing.Point(570, 32)
        Me.CompressorCylStage1TypeLookUpEdit.Size = New System.Drawing.Size(160, 20)
        Me.CompressorCylStage1TypeLookUpEdit.Name = "CompressorCylStage1TypeLookUpEdit"
        Me.CompressorCylStage1TypeLookUpEdit.TabIndex = 10
        Me.CompressorCylStage1TypeLookUpEdit.Properties.DataSource = Me.m_bsCylStage1Type
        Me.CompressorCylStage1TypeLookUpEdit.Properties.DisplayMember = "DisplayMember"
        Me.CompressorCylStage1TypeLookUpEdit.Properties.ValueMember = "LookupCode"
        Me.CompressorCylStage1TypeLookUpEdit.Properties.NullText = ""
        Me.CompressorCylStage1TypeLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.CompressorCylStage1TypeLookUpEdit.Properties.ShowHeader = False
        Me.CompressorCylStage1TypeLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorCylStage1Type", True))
        '
        'CompressorCylStage2TypeLookUpEdit
        '
        Me.CompressorCylStage2TypeLookUpEdit.Location = New System.Drawing.Point(570, 58)
        Me.CompressorCylStage2TypeLookUpEdit.Size = New System.Drawing.Size(160, 20)
        Me.CompressorCylStage2TypeLookUpEdit.Name = "CompressorCylStage2TypeLookUpEdit"
        Me.CompressorCylStage2TypeLookUpEdit.TabIndex = 11
        Me.CompressorCylStage2TypeLookUpEdit.Properties.DataSource = Me.m_bsCylStage2Type
        Me.CompressorCylStage2TypeLookUpEdit.Properties.DisplayMember = "DisplayMember"
        Me.CompressorCylStage2TypeLookUpEdit.Properties.ValueMember = "LookupCode"
        Me.CompressorCylStage2TypeLookUpEdit.Properties.NullText = ""
        Me.CompressorCylStage2TypeLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.CompressorCylStage2TypeLookUpEdit.Properties.ShowHeader = False
        Me.CompressorCylStage2TypeLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorCylStage2Type", True))
        '
        'CompressorCylStage3TypeLookUpEdit
        '
        Me.CompressorCylStage3TypeLookUpEdit.Location = New System.Drawing.Point(570, 84)
        Me.CompressorCylStage3TypeLookUpEdit.Size = New System.Drawing.Size(160, 20)
        Me.CompressorCylStage3TypeLookUpEdit.Name = "CompressorCylStage3TypeLookUpEdit"
        Me.CompressorCylStage3TypeLookUpEdit.TabIndex = 12
        Me.CompressorCylStage3TypeLookUpEdit.Properties.DataSource = Me.m_bsCylStage3Type
        Me.CompressorCylStage3TypeLookUpEdit.Properties.DisplayMember = "DisplayMember"
        Me.CompressorCylStage3TypeLookUpEdit.Properties.ValueMember = "LookupCode"
        Me.CompressorCylStage3TypeLookUpEdit.Properties.NullText = ""
        Me.CompressorCylStage3TypeLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DisplayMember", "")})
        Me.CompressorCylStage3TypeLookUpEdit.Properties.ShowHeader = False
        Me.CompressorCylStage3TypeLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorCylStage3TypeID", True))
        '
        'CompressorNotesMemoEdit
        '
        Me.CompressorNotesMemoEdit.Location = New System.Drawing.Point(118, 196)
        Me.CompressorNotesMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.CompressorNotesMemoEdit.Name = "CompressorNotesMemoEdit"
        Me.CompressorNotesMemoEdit.TabIndex = 10
        Me.CompressorNotesMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentCompressor, "CompressorNotes", True))
        '
        'WellNotesMemoEdit
        '
        Me.WellNotesMemoEdit.Location = New System.Drawing.Point(546, 178)
        Me.WellNotesMemoEdit.Size = New System.Drawing.Size(300, 60)
        Me.WellNotesMemoEdit.Name = "WellNotesMemoEdit"
        Me.WellNotesMemoEdit.TabIndex = 14
        Me.WellNotesMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsEquipmentWell, "WellNotes", True))
        '
        'cboReportBy
        '
        Me.cboReportBy.Location = New System.Drawing.Point(110, 99)
        Me.cboReportBy.Size = New System.Drawing.Size(266, 21)
        Me.cboReportBy.Name = "cboReportBy"
        Me.cboReportBy.TabIndex = 5
        Me.cboReportBy.Items.AddRange(New Object() {"Lease", "Operator", "Group", "Group 2", "Saved Group"})
        Me.cboReportBy.Visible = False
        '
        'cboReportByList
        '
        Me.cboReportByList.Location = New System.Drawing.Point(110, 124)
        Me.cboReportByList.Size = New System.Drawing.Size(266, 21)
        Me.cboReportByList.Name = "cboReportByList"
        Me.cboReportByList.TabIndex = 6
        Me.cboReportByList.Visible = False
        '
        'lblReportBy
        '
        Me.lblReportBy.Location = New System.Drawing.Point(24, 102)
        Me.lblReportBy.Size = New System.Drawing.Size(80, 17)
        Me.lblReportBy.Name = "lblReportBy"
        Me.lblReportBy.TabIndex = 7
        Me.lblReportBy.Text = "Report By :"
        Me.lblReportBy.Visible = False
        '
        'lblReportByList
        '
        Me.lblReportByList.Location = New System.Drawing.Point(24, 127)
        Me.lblReportByList.Size = New System.Drawing.Size(80, 17)
        Me.lblReportByList.Name = "lblReportByList"
        Me.lblReportByList.TabIndex = 8
        Me.lblReportByList.Text = "Operator:"
        Me.lblReportByList.Visible = False
        '
        'btnSaveGroup
        '
        Me.btnSaveGroup.Location = New System.Drawing.Point(24, 428)
        Me.btnSaveGroup.Size = New System.Drawing.Size(100, 24)
        Me.btnSaveGroup.Name = "btnSaveGroup"
        Me.btnSaveGroup.TabIndex = 9
        Me.btnSaveGroup.Text = "Save Group"
        Me.btnSaveGroup.UseVisualStyleBackColor = True
        Me.btnSaveGroup.Visible = False
        '
        'btnDeleteGroup
        '
        Me.btnDeleteGroup.Location = New System.Drawing.Point(130, 428)
        Me.btnDeleteGroup.Size = New System.Drawing.Size(100, 24)
        Me.btnDeleteGroup.Name = "btnDeleteGroup"
        Me.btnDeleteGroup.TabIndex = 10
        Me.btnDeleteGroup.Text = "Delete Group"
        Me.btnDeleteGroup.UseVisualStyleBackColor = True
        Me.btnDeleteGroup.Visible = False
        '
        'chkReportAdvancedLeaseSelection
        '
        Me.chkReportAdvancedLeaseSelection.Location = New System.Drawing.Point(24, 404)
        Me.chkReportAdvancedLeaseSelection.Size = New System.Drawing.Size(250, 17)
        Me.chkReportAdvancedLeaseSelection.Name = "chkReportAdvancedLeaseSelection"
        Me.chkReportAdvancedLeaseSelection.TabIndex = 11
        Me.chkReportAdvancedLeaseSelection.Text = "Advanced Lease Selection"
        Me.chkReportAdvancedLeaseSelection.UseVisualStyleBackColor = True
        '
        'BindingNavigatorMoveNextItem7
        '
        Me.BindingNavigatorMoveNextItem7.Name = "BindingNavigatorMoveNextItem7"
        Me.BindingNavigatorMoveNextItem7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem7.Text = ">"
        '
        'BindingNavigatorMoveLastItem7
        '
        Me.BindingNavigatorMoveLastItem7.Name = "BindingNavigatorMoveLastItem7"
        Me.BindingNavigatorMoveLastItem7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem7.Text = ">|"
        '
        'm_bsDailyWaterMeter
        '
        Me.m_bsDailyWaterMeter.DataMember = "DailyWaterMeter"
        Me.m_bsDailyWaterMeter.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsTicketTypeLookup
        '
        Me.m_bsTicketTypeLookup.DataMember = "TicketTypeLookup"
        Me.m_bsTicketTypeLookup.DataSource = Me.m_dsWinPumperPal
        '
        'm_bsDispositionCodeLookup
        '
        Me.m_bsDispositionCodeLookup.DataMember = "DispositionCodeLookup"
        Me.m_bsDispositionCodeLookup.DataSource = Me.m_dsWinPumperPal
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Size = New System.Drawing.Size(400, 300)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.TabIndex = 2
        Me.TabControl1.Visible = False
        '
        'Label308
        '
        Me.Label308.Location = New System.Drawing.Point(260, 44)
        Me.Label308.Size = New System.Drawing.Size(95, 17)
        Me.Label308.Name = "Label308"
        Me.Label308.TabIndex = 19
        Me.Label308.Text = "Coefficient :"
        '
        'Label309
        '
        Me.Label309.Location = New System.Drawing.Point(260, 65)
        Me.Label309.Size = New System.Drawing.Size(95, 17)
        Me.Label309.Name = "Label309"
        Me.Label309.TabIndex = 20
        Me.Label309.Text = "Plate Size :"
        '
        'Label310
        '
        Me.Label310.Location = New System.Drawing.Point(9, 103)
        Me.Label310.Size = New System.Drawing.Size(95, 17)
        Me.Label310.Name = "Label310"
        Me.Label310.TabIndex = 21
        Me.Label310.Text = "Mcfd :"
        '
        'Label311
        '
        Me.Label311.Location = New System.Drawing.Point(8, 23)
        Me.Label311.Size = New System.Drawing.Size(108, 17)
        Me.Label311.Name = "Label311"
        Me.Label311.TabIndex = 3
        Me.Label311.Text = "SCADA Mcfd :"
        '
        'Label312
        '
        Me.Label312.Location = New System.Drawing.Point(234, 23)
        Me.Label312.Size = New System.Drawing.Size(108, 17)
        Me.Label312.Name = "Label312"
        Me.Label312.TabIndex = 4
        Me.Label312.Text = "SCADA - I :"
        '
        'Label313
        '
        Me.Label313.Location = New System.Drawing.Point(8, 49)
        Me.Label313.Size = New System.Drawing.Size(108, 17)
        Me.Label313.Name = "Label313"
        Me.Label313.TabIndex = 5
        Me.Label313.Text = "SCADA Line Pres :"
        '
        'Label314
        '
        Me.Label314.Location = New System.Drawing.Point(6, 40)
        Me.Label314.Size = New System.Drawing.Size(86, 17)
        Me.Label314.Name = "Label314"
        Me.Label314.TabIndex = 8
        Me.Label314.Text = "Top (ft / in) :"
        '
        'Label315
        '
        Me.Label315.Location = New System.Drawing.Point(6, 63)
        Me.Label315.Size = New System.Drawing.Size(86, 17)
        Me.Label315.Name = "Label315"
        Me.Label315.TabIndex = 9
        Me.Label315.Text = "Bottom (ft / in) :"
        '
        'Label316
        '
        Me.Label316.Location = New System.Drawing.Point(6, 40)
        Me.Label316.Size = New System.Drawing.Size(86, 17)
        Me.Label316.Name = "Label316"
        Me.Label316.TabIndex = 8
        Me.Label316.Text = "Top (ft / in) :"
        '
        'Label317
        '
        Me.Label317.Location = New System.Drawing.Point(6, 63)
        Me.Label317.Size = New System.Drawing.Size(86, 17)
        Me.Label317.Name = "Label317"
        Me.Label317.TabIndex = 9
        Me.Label317.Text = "Bottom (ft / in) :"
        '
        'Label318
        '
        Me.Label318.Location = New System.Drawing.Point(6, 40)
        Me.Label318.Size = New System.Drawing.Size(86, 17)
        Me.Label318.Name = "Label318"
        Me.Label318.TabIndex = 8
        Me.Label318.Text = "Top (ft / in) :"
        '
        'Label319
        '
        Me.Label319.Location = New System.Drawing.Point(6, 63)
        Me.Label319.Size = New System.Drawing.Size(86, 17)
        Me.Label319.Name = "Label319"
        Me.Label319.TabIndex = 9
        Me.Label319.Text = "Bottom (ft / in) :"
        '
        'Label320
        '
        Me.Label320.Location = New System.Drawing.Point(6, 40)
        Me.Label320.Size = New System.Drawing.Size(86, 17)
        Me.Label320.Name = "Label320"
        Me.Label320.TabIndex = 8
        Me.Label320.Text = "Top (ft / in) :"
        '
        'Label321
        '
        Me.Label321.Location = New System.Drawing.Point(6, 63)
        Me.Label321.Size = New System.Drawing.Size(86, 17)
        Me.Label321.Name = "Label321"
        Me.Label321.TabIndex = 9
        Me.Label321.Text = "Bottom (ft / in) :"
        '
        'Label322
        '
        Me.Label322.Location = New System.Drawing.Point(6, 40)
        Me.Label322.Size = New System.Drawing.Size(86, 17)
        Me.Label322.Name = "Label322"
        Me.Label322.TabIndex = 8
        Me.Label322.Text = "Top (ft / in) :"
        '
        'Label323
        '
        Me.Label323.Location = New System.Drawing.Point(6, 63)
        Me.Label323.Size = New System.Drawing.Size(86, 17)
        Me.Label323.Name = "Label323"
        Me.Label323.TabIndex = 9
        Me.Label323.Text = "Bottom (ft / in) :"
        '
        'Label324
        '
        Me.Label324.Location = New System.Drawing.Point(6, 40)
        Me.Label324.Size = New System.Drawing.Size(86, 17)
        Me.Label324.Name = "Label324"
        Me.Label324.TabIndex = 8
        Me.Label324.Text = "Top (ft / in) :"
        '
        'Label325
        '
        Me.Label325.Location = New System.Drawing.Point(6, 63)
        Me.Label325.Size = New System.Drawing.Size(86, 17)
        Me.Label325.Name = "Label325"
        Me.Label325.TabIndex = 9
        Me.Label325.Text = "Bottom (ft / in) :"
        '
        'Label326
        '
        Me.Label326.Location = New System.Drawing.Point(6, 40)
        Me.Label326.Size = New System.Drawing.Size(86, 17)
        Me.Label326.Name = "Label326"
        Me.Label326.TabIndex = 8
        Me.Label326.Text = "Top (ft / in) :"
        '
        'Label327
        '
        Me.Label327.Location = New System.Drawing.Point(6, 63)
        Me.Label327.Size = New System.Drawing.Size(86, 17)
        Me.Label327.Name = "Label327"
        Me.Label327.TabIndex = 9
        Me.Label327.Text = "Bottom (ft / in) :"
        '
        'Label328
        '
        Me.Label328.Location = New System.Drawing.Point(6, 40)
        Me.Label328.Size = New System.Drawing.Size(86, 17)
        Me.Label328.Name = "Label328"
        Me.Label328.TabIndex = 8
        Me.Label328.Text = "Top (ft / in) :"
        '
        'Label329
        '
        Me.Label329.Location = New System.Drawing.Point(6, 63)
        Me.Label329.Size = New System.Drawing.Size(86, 17)
        Me.Label329.Name = "Label329"
        Me.Label329.TabIndex = 9
        Me.Label329.Text = "Bottom (ft / in) :"
        '
        'Label330
        '
        Me.Label330.Location = New System.Drawing.Point(6, 40)
        Me.Label330.Size = New System.Drawing.Size(86, 17)
        Me.Label330.Name = "Label330"
        Me.Label330.TabIndex = 8
        Me.Label330.Text = "Top (ft / in) :"
        '
        'Label331
        '
        Me.Label331.Location = New System.Drawing.Point(6, 63)
        Me.Label331.Size = New System.Drawing.Size(86, 17)
        Me.Label331.Name = "Label331"
        Me.Label331.TabIndex = 9
        Me.Label331.Text = "Bottom (ft / in) :"
        '
        'Label332
        '
        Me.Label332.Location = New System.Drawing.Point(6, 40)
        Me.Label332.Size = New System.Drawing.Size(86, 17)
        Me.Label332.Name = "Label332"
        Me.Label332.TabIndex = 8
        Me.Label332.Text = "Top (ft / in) :"
        '
        'Label333
        '
        Me.Label333.Location = New System.Drawing.Point(6, 63)
        Me.Label333.Size = New System.Drawing.Size(86, 17)
        Me.Label333.Name = "Label333"
        Me.Label333.TabIndex = 9
        Me.Label333.Text = "Bottom (ft / in) :"
        '
        'Label334
        '
        Me.Label334.Location = New System.Drawing.Point(6, 40)
        Me.Label334.Size = New System.Drawing.Size(86, 17)
        Me.Label334.Name = "Label334"
        Me.Label334.TabIndex = 8
        Me.Label334.Text = "Top (ft / in) :"
        '
        'Label335
        '
        Me.Label335.Location = New System.Drawing.Point(6, 63)
        Me.Label335.Size = New System.Drawing.Size(86, 17)
        Me.Label335.Name = "Label335"
        Me.Label335.TabIndex = 9
        Me.Label335.Text = "Bottom (ft / in) :"
        '
        'Label336
        '
        Me.Label336.Location = New System.Drawing.Point(6, 40)
        Me.Label336.Size = New System.Drawing.Size(86, 17)
        Me.Label336.Name = "Label336"
        Me.Label336.TabIndex = 8
        Me.Label336.Text = "Top (ft / in) :"
        '
        'Label337
        '
        Me.Label337.Location = New System.Drawing.Point(6, 63)
        Me.Label337.Size = New System.Drawing.Size(86, 17)
        Me.Label337.Name = "Label337"
        Me.Label337.TabIndex = 9
        Me.Label337.Text = "Bottom (ft / in) :"
        '
        'Label338
        '
        Me.Label338.Location = New System.Drawing.Point(6, 23)
        Me.Label338.Size = New System.Drawing.Size(76, 17)
        Me.Label338.Name = "Label338"
        Me.Label338.TabIndex = 10
        Me.Label338.Text = "Ticket Type :"
        '
        'Label339
        '
        Me.Label339.Location = New System.Drawing.Point(6, 49)
        Me.Label339.Size = New System.Drawing.Size(76, 17)
        Me.Label339.Name = "Label339"
        Me.Label339.TabIndex = 11
        Me.Label339.Text = "Tank :"
        '
        'Label340
        '
        Me.Label340.Location = New System.Drawing.Point(145, 49)
        Me.Label340.Size = New System.Drawing.Size(58, 17)
        Me.Label340.Name = "Label340"
        Me.Label340.TabIndex = 12
        Me.Label340.Text = "Ticket # :"
        '
        'Label341
        '
        Me.Label341.Location = New System.Drawing.Point(0, 3)
        Me.Label341.Size = New System.Drawing.Size(90, 17)
        Me.Label341.Name = "Label341"
        Me.Label341.TabIndex = 3
        Me.Label341.Text = "Open Reading :"
        '
        'Label342
        '
        Me.Label342.Location = New System.Drawing.Point(0, 25)
        Me.Label342.Size = New System.Drawing.Size(90, 17)
        Me.Label342.Name = "Label342"
        Me.Label342.TabIndex = 4
        Me.Label342.Text = "Close Reading :"
        '
        'Label343
        '
        Me.Label343.Location = New System.Drawing.Point(0, 47)
        Me.Label343.Size = New System.Drawing.Size(90, 17)
        Me.Label343.Name = "Label343"
        Me.Label343.TabIndex = 5
        Me.Label343.Text = "Mtr Factor :"
        '
        'Label344
        '
        Me.Label344.Location = New System.Drawing.Point(0, 3)
        Me.Label344.Size = New System.Drawing.Size(40, 17)
        Me.Label344.Name = "Label344"
        Me.Label344.TabIndex = 4
        Me.Label344.Text = "Open :"
        '
        'Label345
        '
        Me.Label345.Location = New System.Drawing.Point(0, 26)
        Me.Label345.Size = New System.Drawing.Size(40, 17)
        Me.Label345.Name = "Label345"
        Me.Label345.TabIndex = 5
        Me.Label345.Text = "Close :"
        '
        'Label346
        '
        Me.Label346.Location = New System.Drawing.Point(6, 147)
        Me.Label346.Size = New System.Drawing.Size(76, 17)
        Me.Label346.Name = "Label346"
        Me.Label346.TabIndex = 13
        Me.Label346.Text = "Bbls :"
        '
        'Label347
        '
        Me.Label347.Location = New System.Drawing.Point(8, 101)
        Me.Label347.Size = New System.Drawing.Size(108, 17)
        Me.Label347.Name = "Label347"
        Me.Label347.TabIndex = 18
        Me.Label347.Text = "Close Temp :"
        '
        'Label348
        '
        Me.Label348.Location = New System.Drawing.Point(234, 101)
        Me.Label348.Size = New System.Drawing.Size(108, 17)
        Me.Label348.Name = "Label348"
        Me.Label348.TabIndex = 19
        Me.Label348.Text = "Seal On :"
        '
        'Label349
        '
        Me.Label349.Location = New System.Drawing.Point(8, 127)
        Me.Label349.Size = New System.Drawing.Size(108, 17)
        Me.Label349.Name = "Label349"
        Me.Label349.TabIndex = 20
        Me.Label349.Text = "Seal Off :"
        '
        'Label350
        '
        Me.Label350.Location = New System.Drawing.Point(8, 153)
        Me.Label350.Size = New System.Drawing.Size(108, 17)
        Me.Label350.Name = "Label350"
        Me.Label350.TabIndex = 21
        Me.Label350.Text = "Comments :"
        '
        'Label351
        '
        Me.Label351.Location = New System.Drawing.Point(8, 23)
        Me.Label351.Size = New System.Drawing.Size(108, 17)
        Me.Label351.Name = "Label351"
        Me.Label351.TabIndex = 5
        Me.Label351.Text = "Meter Reading :"
        '
        'Label352
        '
        Me.Label352.Location = New System.Drawing.Point(234, 23)
        Me.Label352.Size = New System.Drawing.Size(108, 17)
        Me.Label352.Name = "Label352"
        Me.Label352.TabIndex = 6
        Me.Label352.Text = "Prior Reading :"
        '
        'Label353
        '
        Me.Label353.Location = New System.Drawing.Point(8, 49)
        Me.Label353.Size = New System.Drawing.Size(108, 17)
        Me.Label353.Name = "Label353"
        Me.Label353.TabIndex = 7
        Me.Label353.Text = "Meter Factor :"
        '
        'Label354
        '
        Me.Label354.Location = New System.Drawing.Point(234, 49)
        Me.Label354.Size = New System.Drawing.Size(108, 17)
        Me.Label354.Name = "Label354"
        Me.Label354.TabIndex = 8
        Me.Label354.Text = "Bbls :"
        '
        'Label355
        '
        Me.Label355.Location = New System.Drawing.Point(8, 76)
        Me.Label355.Size = New System.Drawing.Size(108, 17)
        Me.Label355.Name = "Label355"
        Me.Label355.TabIndex = 10
        Me.Label355.Text = "Ticket # :"
        '
        'Label356
        '
        Me.Label356.Location = New System.Drawing.Point(8, 102)
        Me.Label356.Size = New System.Drawing.Size(108, 17)
        Me.Label356.Name = "Label356"
        Me.Label356.TabIndex = 11
        Me.Label356.Text = "Open Ft :"
        '
        'Label357
        '
        Me.Label357.Location = New System.Drawing.Point(8, 128)
        Me.Label357.Size = New System.Drawing.Size(108, 17)
        Me.Label357.Name = "Label357"
        Me.Label357.TabIndex = 12
        Me.Label357.Text = "Open In :"
        '
        'Label358
        '
        Me.Label358.Location = New System.Drawing.Point(8, 154)
        Me.Label358.Size = New System.Drawing.Size(108, 17)
        Me.Label358.Name = "Label358"
        Me.Label358.TabIndex = 13
        Me.Label358.Text = "Close Ft :"
        '
        'Label359
        '
        Me.Label359.Location = New System.Drawing.Point(8, 180)
        Me.Label359.Size = New System.Drawing.Size(108, 17)
        Me.Label359.Name = "Label359"
        Me.Label359.TabIndex = 14
        Me.Label359.Text = "Close In :"
        '
        'Label360
        '
        Me.Label360.Location = New System.Drawing.Point(8, 206)
        Me.Label360.Size = New System.Drawing.Size(108, 17)
        Me.Label360.Name = "Label360"
        Me.Label360.TabIndex = 15
        Me.Label360.Text = "Bbls :"
        '
        'Label361
        '
        Me.Label361.Location = New System.Drawing.Point(6, 9)
        Me.Label361.Size = New System.Drawing.Size(108, 17)
        Me.Label361.Name = "Label361"
        Me.Label361.TabIndex = 19
        Me.Label361.Text = "Inlet Sep Pres :"
        '
        'Label362
        '
        Me.Label362.Location = New System.Drawing.Point(232, 9)
        Me.Label362.Size = New System.Drawing.Size(108, 17)
        Me.Label362.Name = "Label362"
        Me.Label362.TabIndex = 20
        Me.Label362.Text = "Suction Pres :"
        '
        'Label363
        '
        Me.Label363.Location = New System.Drawing.Point(6, 35)
        Me.Label363.Size = New System.Drawing.Size(108, 17)
        Me.Label363.Name = "Label363"
        Me.Label363.TabIndex = 21
        Me.Label363.Text = "Suction Temp :"
        '
        'Label364
        '
        Me.Label364.Location = New System.Drawing.Point(232, 35)
        Me.Label364.Size = New System.Drawing.Size(108, 17)
        Me.Label364.Name = "Label364"
        Me.Label364.TabIndex = 22
        Me.Label364.Text = "Interstage Pres1 :"
        '
        'Label365
        '
        Me.Label365.Location = New System.Drawing.Point(6, 61)
        Me.Label365.Size = New System.Drawing.Size(108, 17)
        Me.Label365.Name = "Label365"
        Me.Label365.TabIndex = 23
        Me.Label365.Text = "Interstage Temp1 :"
        '
        'Label366
        '
        Me.Label366.Location = New System.Drawing.Point(232, 61)
        Me.Label366.Size = New System.Drawing.Size(108, 17)
        Me.Label366.Name = "Label366"
        Me.Label366.TabIndex = 24
        Me.Label366.Text = "Interstage Pres2 :"
        '
        'Label367
        '
        Me.Label367.Location = New System.Drawing.Point(6, 87)
        Me.Label367.Size = New System.Drawing.Size(108, 17)
        Me.Label367.Name = "Label367"
        Me.Label367.TabIndex = 25
        Me.Label367.Text = "Interstage Temp2 :"
        '
        'Label368
        '
        Me.Label368.Location = New System.Drawing.Point(232, 87)
        Me.Label368.Size = New System.Drawing.Size(108, 17)
        Me.Label368.Name = "Label368"
        Me.Label368.TabIndex = 26
        Me.Label368.Text = "Discharge Pres :"
        '
        'Label369
        '
        Me.Label369.Location = New System.Drawing.Point(6, 113)
        Me.Label369.Size = New System.Drawing.Size(108, 17)
        Me.Label369.Name = "Label369"
        Me.Label369.TabIndex = 27
        Me.Label369.Text = "Discharge Temp :"
        '
        'Label370
        '
        Me.Label370.Location = New System.Drawing.Point(232, 113)
        Me.Label370.Size = New System.Drawing.Size(108, 17)
        Me.Label370.Name = "Label370"
        Me.Label370.TabIndex = 28
        Me.Label370.Text = "Cooler Outlet Temp :"
        '
        'Label371
        '
        Me.Label371.Location = New System.Drawing.Point(6, 139)
        Me.Label371.Size = New System.Drawing.Size(108, 17)
        Me.Label371.Name = "Label371"
        Me.Label371.TabIndex = 29
        Me.Label371.Text = "Comp Oil Pres :"
        '
        'Label372
        '
        Me.Label372.Location = New System.Drawing.Point(232, 139)
        Me.Label372.Size = New System.Drawing.Size(108, 17)
        Me.Label372.Name = "Label372"
        Me.Label372.TabIndex = 30
        Me.Label372.Text = "Fuel Mcfd :"
        '
        'Label373
        '
        Me.Label373.Location = New System.Drawing.Point(6, 165)
        Me.Label373.Size = New System.Drawing.Size(108, 17)
        Me.Label373.Name = "Label373"
        Me.Label373.TabIndex = 31
        Me.Label373.Text = "Mech Downtime :"
        '
        'Label374
        '
        Me.Label374.Location = New System.Drawing.Point(232, 165)
        Me.Label374.Size = New System.Drawing.Size(108, 17)
        Me.Label374.Name = "Label374"
        Me.Label374.TabIndex = 32
        Me.Label374.Text = "Mech Reason :"
        '
        'Label375
        '
        Me.Label375.Location = New System.Drawing.Point(6, 191)
        Me.Label375.Size = New System.Drawing.Size(108, 17)
        Me.Label375.Name = "Label375"
        Me.Label375.TabIndex = 33
        Me.Label375.Text = "Cond Downtime :"
        '
        'Label376
        '
        Me.Label376.Location = New System.Drawing.Point(232, 191)
        Me.Label376.Size = New System.Drawing.Size(108, 17)
        Me.Label376.Name = "Label376"
        Me.Label376.TabIndex = 34
        Me.Label376.Text = "Cond Reason :"
        '
        'Label377
        '
        Me.Label377.Location = New System.Drawing.Point(6, 217)
        Me.Label377.Size = New System.Drawing.Size(108, 17)
        Me.Label377.Name = "Label377"
        Me.Label377.TabIndex = 35
        Me.Label377.Text = "Comments :"
        '
        'Label378
        '
        Me.Label378.Location = New System.Drawing.Point(8, 23)
        Me.Label378.Size = New System.Drawing.Size(108, 17)
        Me.Label378.Name = "Label378"
        Me.Label378.TabIndex = 8
        Me.Label378.Text = "Date :"
        '
        'Label379
        '
        Me.Label379.Location = New System.Drawing.Point(234, 23)
        Me.Label379.Size = New System.Drawing.Size(108, 17)
        Me.Label379.Name = "Label379"
        Me.Label379.TabIndex = 9
        Me.Label379.Text = "Plunger Count :"
        '
        'Label380
        '
        Me.Label380.Location = New System.Drawing.Point(8, 49)
        Me.Label380.Size = New System.Drawing.Size(108, 17)
        Me.Label380.Name = "Label380"
        Me.Label380.TabIndex = 10
        Me.Label380.Text = "Cycle Count :"
        '
        'Label381
        '
        Me.Label381.Location = New System.Drawing.Point(234, 49)
        Me.Label381.Size = New System.Drawing.Size(108, 17)
        Me.Label381.Name = "Label381"
        Me.Label381.TabIndex = 11
        Me.Label381.Text = "Avg Trip Time :"
        '
        'Label382
        '
        Me.Label382.Location = New System.Drawing.Point(8, 75)
        Me.Label382.Size = New System.Drawing.Size(108, 17)
        Me.Label382.Name = "Label382"
        Me.Label382.TabIndex = 12
        Me.Label382.Text = "Off Time :"
        '
        'Label383
        '
        Me.Label383.Location = New System.Drawing.Point(234, 75)
        Me.Label383.Size = New System.Drawing.Size(108, 17)
        Me.Label383.Name = "Label383"
        Me.Label383.TabIndex = 13
        Me.Label383.Text = "After Flow :"
        '
        'Label384
        '
        Me.Label384.Location = New System.Drawing.Point(8, 101)
        Me.Label384.Size = New System.Drawing.Size(108, 17)
        Me.Label384.Name = "Label384"
        Me.Label384.TabIndex = 14
        Me.Label384.Text = "Before Trip :"
        '
        'Label385
        '
        Me.Label385.Location = New System.Drawing.Point(234, 101)
        Me.Label385.Size = New System.Drawing.Size(108, 17)
        Me.Label385.Name = "Label385"
        Me.Label385.TabIndex = 15
        Me.Label385.Text = "Sales Time :"
        '
        'Label386
        '
        Me.Label386.Location = New System.Drawing.Point(6, 9)
        Me.Label386.Size = New System.Drawing.Size(108, 17)
        Me.Label386.Name = "Label386"
        Me.Label386.TabIndex = 9
        Me.Label386.Text = "Time :"
        '
        'Label387
        '
        Me.Label387.Location = New System.Drawing.Point(232, 9)
        Me.Label387.Size = New System.Drawing.Size(108, 17)
        Me.Label387.Name = "Label387"
        Me.Label387.TabIndex = 10
        Me.Label387.Text = "Tower Press :"
        '
        'Label388
        '
        Me.Label388.Location = New System.Drawing.Point(6, 35)
        Me.Label388.Size = New System.Drawing.Size(108, 17)
        Me.Label388.Name = "Label388"
        Me.Label388.TabIndex = 11
        Me.Label388.Text = "Tower Temp :"
        '
        'Label389
        '
        Me.Label389.Location = New System.Drawing.Point(232, 35)
        Me.Label389.Size = New System.Drawing.Size(108, 17)
        Me.Label389.Name = "Label389"
        Me.Label389.TabIndex = 12
        Me.Label389.Text = "Accum Temp :"
        '
        'Label390
        '
        Me.Label390.Location = New System.Drawing.Point(6, 61)
        Me.Label390.Size = New System.Drawing.Size(108, 17)
        Me.Label390.Name = "Label390"
        Me.Label390.TabIndex = 13
        Me.Label390.Text = "Still Col Temp :"
        '
        'Label391
        '
        Me.Label391.Location = New System.Drawing.Point(232, 61)
        Me.Label391.Size = New System.Drawing.Size(108, 17)
        Me.Label391.Name = "Label391"
        Me.Label391.TabIndex = 14
        Me.Label391.Text = "Reboiler Temp :"
        '
        'Label392
        '
        Me.Label392.Location = New System.Drawing.Point(6, 87)
        Me.Label392.Size = New System.Drawing.Size(108, 17)
        Me.Label392.Name = "Label392"
        Me.Label392.TabIndex = 15
        Me.Label392.Text = "Ambient Temp :"
        '
        'Label393
        '
        Me.Label393.Location = New System.Drawing.Point(232, 87)
        Me.Label393.Size = New System.Drawing.Size(108, 17)
        Me.Label393.Name = "Label393"
        Me.Label393.TabIndex = 16
        Me.Label393.Text = "Pump Stroke Per Min :"
        '
        'Label394
        '
        Me.Label394.Location = New System.Drawing.Point(6, 113)
        Me.Label394.Size = New System.Drawing.Size(108, 17)
        Me.Label394.Name = "Label394"
        Me.Label394.TabIndex = 17
        Me.Label394.Text = "Comments :"
        '
        'Label395
        '
        Me.Label395.Location = New System.Drawing.Point(6, 257)
        Me.Label395.Size = New System.Drawing.Size(108, 17)
        Me.Label395.Name = "Label395"
        Me.Label395.TabIndex = 33
        Me.Label395.Text = "Bw :"
        '
        'Label396
        '
        Me.Label396.Location = New System.Drawing.Point(232, 257)
        Me.Label396.Size = New System.Drawing.Size(108, 17)
        Me.Label396.Name = "Label396"
        Me.Label396.TabIndex = 34
        Me.Label396.Text = "Bopd :"
        '
        'Label397
        '
        Me.Label397.Location = New System.Drawing.Point(458, 257)
        Me.Label397.Size = New System.Drawing.Size(108, 17)
        Me.Label397.Name = "Label397"
        Me.Label397.TabIndex = 35
        Me.Label397.Text = "Bwpd :"
        '
        'Label398
        '
        Me.Label398.Location = New System.Drawing.Point(6, 283)
        Me.Label398.Size = New System.Drawing.Size(108, 17)
        Me.Label398.Name = "Label398"
        Me.Label398.TabIndex = 36
        Me.Label398.Text = "Meter Type :"
        '
        'Label399
        '
        Me.Label399.Location = New System.Drawing.Point(252, 283)
        Me.Label399.Size = New System.Drawing.Size(108, 17)
        Me.Label399.Name = "Label399"
        Me.Label399.TabIndex = 37
        Me.Label399.Text = "Line Pres :"
        '
        'Label400
        '
        Me.Label400.Location = New System.Drawing.Point(478, 283)
        Me.Label400.Size = New System.Drawing.Size(108, 17)
        Me.Label400.Name = "Label400"
        Me.Label400.TabIndex = 38
        Me.Label400.Text = "Differential :"
        '
        'Label401
        '
        Me.Label401.Location = New System.Drawing.Point(6, 309)
        Me.Label401.Size = New System.Drawing.Size(108, 17)
        Me.Label401.Name = "Label401"
        Me.Label401.TabIndex = 39
        Me.Label401.Text = "Coefficient :"
        '
        'Label402
        '
        Me.Label402.Location = New System.Drawing.Point(232, 309)
        Me.Label402.Size = New System.Drawing.Size(108, 17)
        Me.Label402.Name = "Label402"
        Me.Label402.TabIndex = 40
        Me.Label402.Text = "Gas Temp :"
        '
        'Label403
        '
        Me.Label403.Location = New System.Drawing.Point(458, 309)
        Me.Label403.Size = New System.Drawing.Size(108, 17)
        Me.Label403.Name = "Label403"
        Me.Label403.TabIndex = 41
        Me.Label403.Text = "Mcfd :"
        '
        'Label404
        '
        Me.Label404.Location = New System.Drawing.Point(6, 335)
        Me.Label404.Size = New System.Drawing.Size(108, 17)
        Me.Label404.Name = "Label404"
        Me.Label404.TabIndex = 42
        Me.Label404.Text = "Mcfd (calc) :"
        '
        'Label405
        '
        Me.Label405.Location = New System.Drawing.Point(232, 335)
        Me.Label405.Size = New System.Drawing.Size(108, 17)
        Me.Label405.Name = "Label405"
        Me.Label405.TabIndex = 43
        Me.Label405.Text = "Fluid Level :"
        '
        'Label406
        '
        Me.Label406.Location = New System.Drawing.Point(458, 335)
        Me.Label406.Size = New System.Drawing.Size(108, 17)
        Me.Label406.Name = "Label406"
        Me.Label406.TabIndex = 44
        Me.Label406.Text = "Jts to Fluid :"
        '
        'Label407
        '
        Me.Label407.Location = New System.Drawing.Point(6, 361)
        Me.Label407.Size = New System.Drawing.Size(108, 17)
        Me.Label407.Name = "Label407"
        Me.Label407.TabIndex = 45
        Me.Label407.Text = "Total Jts :"
        '
        'Label408
        '
        Me.Label408.Location = New System.Drawing.Point(232, 361)
        Me.Label408.Size = New System.Drawing.Size(108, 17)
        Me.Label408.Name = "Label408"
        Me.Label408.TabIndex = 46
        Me.Label408.Text = "Pump Depth :"
        '
        'Label409
        '
        Me.Label409.Location = New System.Drawing.Point(458, 361)
        Me.Label409.Size = New System.Drawing.Size(108, 17)
        Me.Label409.Name = "Label409"
        Me.Label409.TabIndex = 47
        Me.Label409.Text = "Pump Sub :"
        '
        'Label410
        '
        Me.Label410.Location = New System.Drawing.Point(160, 387)
        Me.Label410.Size = New System.Drawing.Size(108, 17)
        Me.Label410.Name = "Label410"
        Me.Label410.TabIndex = 48
        Me.Label410.Text = "Pump Efficiency % :"
        '
        'Label411
        '
        Me.Label411.Location = New System.Drawing.Point(386, 387)
        Me.Label411.Size = New System.Drawing.Size(108, 17)
        Me.Label411.Name = "Label411"
        Me.Label411.TabIndex = 49
        Me.Label411.Text = "Comments :"
        '
        'Label412
        '
        Me.Label412.Location = New System.Drawing.Point(6, 205)
        Me.Label412.Size = New System.Drawing.Size(108, 17)
        Me.Label412.Name = "Label412"
        Me.Label412.TabIndex = 20
        Me.Label412.Text = "Status :"
        '
        'Label413
        '
        Me.Label413.Location = New System.Drawing.Point(252, 205)
        Me.Label413.Size = New System.Drawing.Size(108, 17)
        Me.Label413.Name = "Label413"
        Me.Label413.TabIndex = 21
        Me.Label413.Text = "Prod Method :"
        '
        'Label414
        '
        Me.Label414.Location = New System.Drawing.Point(6, 231)
        Me.Label414.Size = New System.Drawing.Size(108, 17)
        Me.Label414.Name = "Label414"
        Me.Label414.TabIndex = 22
        Me.Label414.Text = "Tbg Pres :"
        '
        'Label415
        '
        Me.Label415.Location = New System.Drawing.Point(232, 231)
        Me.Label415.Size = New System.Drawing.Size(108, 17)
        Me.Label415.Name = "Label415"
        Me.Label415.TabIndex = 23
        Me.Label415.Text = "Csg Pres :"
        '
        'Label416
        '
        Me.Label416.Location = New System.Drawing.Point(6, 257)
        Me.Label416.Size = New System.Drawing.Size(108, 17)
        Me.Label416.Name = "Label416"
        Me.Label416.TabIndex = 24
        Me.Label416.Text = "Choke :"
        '
        'Label417
        '
        Me.Label417.Location = New System.Drawing.Point(232, 257)
        Me.Label417.Size = New System.Drawing.Size(108, 17)
        Me.Label417.Name = "Label417"
        Me.Label417.TabIndex = 25
        Me.Label417.Text = "SI Pres :"
        '
        'Label418
        '
        Me.Label418.Location = New System.Drawing.Point(6, 283)
        Me.Label418.Size = New System.Drawing.Size(108, 17)
        Me.Label418.Name = "Label418"
        Me.Label418.TabIndex = 26
        Me.Label418.Text = "SI Hours :"
        '
        'Label419
        '
        Me.Label419.Location = New System.Drawing.Point(232, 283)
        Me.Label419.Size = New System.Drawing.Size(108, 17)
        Me.Label419.Name = "Label419"
        Me.Label419.TabIndex = 27
        Me.Label419.Text = "Downtime :"
        '
        'Label420
        '
        Me.Label420.Location = New System.Drawing.Point(232, 335)
        Me.Label420.Size = New System.Drawing.Size(108, 17)
        Me.Label420.Name = "Label420"
        Me.Label420.TabIndex = 28
        Me.Label420.Text = "Comments :"
        '
        'Label421
        '
        Me.Label421.Location = New System.Drawing.Point(8, 23)
        Me.Label421.Size = New System.Drawing.Size(108, 17)
        Me.Label421.Name = "Label421"
        Me.Label421.TabIndex = 4
        Me.Label421.Text = "SPGW :"
        '
        'Label422
        '
        Me.Label422.Location = New System.Drawing.Point(8, 49)
        Me.Label422.Size = New System.Drawing.Size(108, 17)
        Me.Label422.Name = "Label422"
        Me.Label422.TabIndex = 5
        Me.Label422.Text = "E Meter :"
        '
        'Label423
        '
        Me.Label423.Location = New System.Drawing.Point(8, 75)
        Me.Label423.Size = New System.Drawing.Size(108, 17)
        Me.Label423.Name = "Label423"
        Me.Label423.TabIndex = 6
        Me.Label423.Text = "SPM :"
        '
        'Label424
        '
        Me.Label424.Location = New System.Drawing.Point(8, 101)
        Me.Label424.Size = New System.Drawing.Size(108, 17)
        Me.Label424.Name = "Label424"
        Me.Label424.TabIndex = 7
        Me.Label424.Text = "Plunger :"
        '
        'Label425
        '
        Me.Label425.Location = New System.Drawing.Point(8, 23)
        Me.Label425.Size = New System.Drawing.Size(108, 17)
        Me.Label425.Name = "Label425"
        Me.Label425.TabIndex = 2
        Me.Label425.Text = "E Meter :"
        '
        'Label426
        '
        Me.Label426.Location = New System.Drawing.Point(8, 49)
        Me.Label426.Size = New System.Drawing.Size(108, 17)
        Me.Label426.Name = "Label426"
        Me.Label426.TabIndex = 3
        Me.Label426.Text = "Gauge Notes :"
        '
        'Label427
        '
        Me.Label427.Location = New System.Drawing.Point(8, 23)
        Me.Label427.Size = New System.Drawing.Size(108, 17)
        Me.Label427.Name = "Label427"
        Me.Label427.TabIndex = 4
        Me.Label427.Text = "Type :"
        '
        'Label428
        '
        Me.Label428.Location = New System.Drawing.Point(254, 23)
        Me.Label428.Size = New System.Drawing.Size(108, 17)
        Me.Label428.Name = "Label428"
        Me.Label428.TabIndex = 5
        Me.Label428.Text = "Use :"
        '
        'Label429
        '
        Me.Label429.Location = New System.Drawing.Point(8, 49)
        Me.Label429.Size = New System.Drawing.Size(108, 17)
        Me.Label429.Name = "Label429"
        Me.Label429.TabIndex = 6
        Me.Label429.Text = "Calc :"
        '
        'Label430
        '
        Me.Label430.Location = New System.Drawing.Point(254, 49)
        Me.Label430.Size = New System.Drawing.Size(108, 17)
        Me.Label430.Name = "Label430"
        Me.Label430.TabIndex = 7
        Me.Label430.Text = "Coefficient :"
        '
        'Label431
        '
        Me.Label431.Location = New System.Drawing.Point(8, 23)
        Me.Label431.Size = New System.Drawing.Size(108, 17)
        Me.Label431.Name = "Label431"
        Me.Label431.TabIndex = 4
        Me.Label431.Text = "Type :"
        '
        'Label432
        '
        Me.Label432.Location = New System.Drawing.Point(254, 23)
        Me.Label432.Size = New System.Drawing.Size(108, 17)
        Me.Label432.Name = "Label432"
        Me.Label432.TabIndex = 5
        Me.Label432.Text = "Use :"
        '
        'Label433
        '
        Me.Label433.Location = New System.Drawing.Point(8, 49)
        Me.Label433.Size = New System.Drawing.Size(108, 17)
        Me.Label433.Name = "Label433"
        Me.Label433.TabIndex = 6
        Me.Label433.Text = "Calc :"
        '
        'Label434
        '
        Me.Label434.Location = New System.Drawing.Point(254, 49)
        Me.Label434.Size = New System.Drawing.Size(108, 17)
        Me.Label434.Name = "Label434"
        Me.Label434.TabIndex = 7
        Me.Label434.Text = "Coefficient :"
        '
        'Label435
        '
        Me.Label435.Location = New System.Drawing.Point(6, 9)
        Me.Label435.Size = New System.Drawing.Size(108, 17)
        Me.Label435.Name = "Label435"
        Me.Label435.TabIndex = 7
        Me.Label435.Text = "Date :"
        '
        'Label436
        '
        Me.Label436.Location = New System.Drawing.Point(8, 23)
        Me.Label436.Size = New System.Drawing.Size(108, 17)
        Me.Label436.Name = "Label436"
        Me.Label436.TabIndex = 7
        Me.Label436.Text = "Pumping Unit Make :"
        '
        'Label437
        '
        Me.Label437.Location = New System.Drawing.Point(234, 23)
        Me.Label437.Size = New System.Drawing.Size(108, 17)
        Me.Label437.Name = "Label437"
        Me.Label437.TabIndex = 8
        Me.Label437.Text = "Pumping Unit Designation :"
        '
        'Label438
        '
        Me.Label438.Location = New System.Drawing.Point(8, 49)
        Me.Label438.Size = New System.Drawing.Size(108, 17)
        Me.Label438.Name = "Label438"
        Me.Label438.TabIndex = 9
        Me.Label438.Text = "Pumping Unit Stroke Length :"
        '
        'Label439
        '
        Me.Label439.Location = New System.Drawing.Point(234, 49)
        Me.Label439.Size = New System.Drawing.Size(108, 17)
        Me.Label439.Name = "Label439"
        Me.Label439.TabIndex = 10
        Me.Label439.Text = "Pumping Unit Stroke Per Min :"
        '
        'Label440
        '
        Me.Label440.Location = New System.Drawing.Point(8, 75)
        Me.Label440.Size = New System.Drawing.Size(108, 17)
        Me.Label440.Name = "Label440"
        Me.Label440.TabIndex = 11
        Me.Label440.Text = "Pumping Unit Pump Diameter :"
        '
        'Label441
        '
        Me.Label441.Location = New System.Drawing.Point(234, 75)
        Me.Label441.Size = New System.Drawing.Size(108, 17)
        Me.Label441.Name = "Label441"
        Me.Label441.TabIndex = 12
        Me.Label441.Text = "Pumping Unit Pump Depth :"
        '
        'Label442
        '
        Me.Label442.Location = New System.Drawing.Point(8, 101)
        Me.Label442.Size = New System.Drawing.Size(108, 17)
        Me.Label442.Name = "Label442"
        Me.Label442.TabIndex = 13
        Me.Label442.Text = "Tubing Size :"
        '
        'Label443
        '
        Me.Label443.Location = New System.Drawing.Point(8, 23)
        Me.Label443.Size = New System.Drawing.Size(108, 17)
        Me.Label443.Name = "Label443"
        Me.Label443.TabIndex = 9
        Me.Label443.Text = "Driver Type :"
        '
        'Label444
        '
        Me.Label444.Location = New System.Drawing.Point(254, 23)
        Me.Label444.Size = New System.Drawing.Size(108, 17)
        Me.Label444.Name = "Label444"
        Me.Label444.TabIndex = 10
        Me.Label444.Text = "Make :"
        '
        'Label445
        '
        Me.Label445.Location = New System.Drawing.Point(8, 49)
        Me.Label445.Size = New System.Drawing.Size(108, 17)
        Me.Label445.Name = "Label445"
        Me.Label445.TabIndex = 11
        Me.Label445.Text = "Model :"
        '
        'Label446
        '
        Me.Label446.Location = New System.Drawing.Point(234, 49)
        Me.Label446.Size = New System.Drawing.Size(108, 17)
        Me.Label446.Name = "Label446"
        Me.Label446.TabIndex = 12
        Me.Label446.Text = "Hp :"
        '
        'Label447
        '
        Me.Label447.Location = New System.Drawing.Point(8, 75)
        Me.Label447.Size = New System.Drawing.Size(108, 17)
        Me.Label447.Name = "Label447"
        Me.Label447.TabIndex = 13
        Me.Label447.Text = "Max RPM :"
        '
        'Label448
        '
        Me.Label448.Location = New System.Drawing.Point(234, 75)
        Me.Label448.Size = New System.Drawing.Size(108, 17)
        Me.Label448.Name = "Label448"
        Me.Label448.TabIndex = 14
        Me.Label448.Text = "Fuel Basis :"
        '
        'Label449
        '
        Me.Label449.Location = New System.Drawing.Point(8, 101)
        Me.Label449.Size = New System.Drawing.Size(108, 17)
        Me.Label449.Name = "Label449"
        Me.Label449.TabIndex = 15
        Me.Label449.Text = "Fuel Rate :"
        '
        'Label450
        '
        Me.Label450.Location = New System.Drawing.Point(234, 101)
        Me.Label450.Size = New System.Drawing.Size(108, 17)
        Me.Label450.Name = "Label450"
        Me.Label450.TabIndex = 16
        Me.Label450.Text = "Last Oil Change :"
        '
        'Label451
        '
        Me.Label451.Location = New System.Drawing.Point(8, 127)
        Me.Label451.Size = New System.Drawing.Size(108, 17)
        Me.Label451.Name = "Label451"
        Me.Label451.TabIndex = 17
        Me.Label451.Text = "Last Overhaul :"
        '
        'Label452
        '
        Me.Label452.Location = New System.Drawing.Point(6, 169)
        Me.Label452.Size = New System.Drawing.Size(108, 17)
        Me.Label452.Name = "Label452"
        Me.Label452.TabIndex = 8
        Me.Label452.Text = "Notes :"
        '
        'Label453
        '
        Me.Label453.Location = New System.Drawing.Point(6, 9)
        Me.Label453.Size = New System.Drawing.Size(108, 17)
        Me.Label453.Name = "Label453"
        Me.Label453.TabIndex = 5
        Me.Label453.Text = "Date :"
        '
        'Label454
        '
        Me.Label454.Location = New System.Drawing.Point(8, 23)
        Me.Label454.Size = New System.Drawing.Size(108, 17)
        Me.Label454.Name = "Label454"
        Me.Label454.TabIndex = 6
        Me.Label454.Text = "Controller :"
        '
        'Label455
        '
        Me.Label455.Location = New System.Drawing.Point(434, 23)
        Me.Label455.Size = New System.Drawing.Size(108, 17)
        Me.Label455.Name = "Label455"
        Me.Label455.TabIndex = 7
        Me.Label455.Text = "Lubricator :"
        '
        'Label456
        '
        Me.Label456.Location = New System.Drawing.Point(8, 89)
        Me.Label456.Size = New System.Drawing.Size(108, 17)
        Me.Label456.Name = "Label456"
        Me.Label456.TabIndex = 8
        Me.Label456.Text = "Plunger :"
        '
        'Label457
        '
        Me.Label457.Location = New System.Drawing.Point(434, 89)
        Me.Label457.Size = New System.Drawing.Size(108, 17)
        Me.Label457.Name = "Label457"
        Me.Label457.TabIndex = 9
        Me.Label457.Text = "Bottom Hole Assembly :"
        '
        'Label458
        '
        Me.Label458.Location = New System.Drawing.Point(8, 155)
        Me.Label458.Size = New System.Drawing.Size(108, 17)
        Me.Label458.Name = "Label458"
        Me.Label458.TabIndex = 10
        Me.Label458.Text = "Maintenance :"
        '
        'Label459
        '
        Me.Label459.Location = New System.Drawing.Point(434, 155)
        Me.Label459.Size = New System.Drawing.Size(108, 17)
        Me.Label459.Name = "Label459"
        Me.Label459.TabIndex = 11
        Me.Label459.Text = "Notes :"
        '
        'Label460
        '
        Me.Label460.Location = New System.Drawing.Point(6, 9)
        Me.Label460.Size = New System.Drawing.Size(108, 17)
        Me.Label460.Name = "Label460"
        Me.Label460.TabIndex = 11
        Me.Label460.Text = "Date :"
        '
        'Label461
        '
        Me.Label461.Location = New System.Drawing.Point(559, 9)
        Me.Label461.Size = New System.Drawing.Size(108, 17)
        Me.Label461.Name = "Label461"
        Me.Label461.TabIndex = 12
        Me.Label461.Text = "Compressor Type :"
        '
        'Label462
        '
        Me.Label462.Location = New System.Drawing.Point(805, 9)
        Me.Label462.Size = New System.Drawing.Size(108, 17)
        Me.Label462.Name = "Label462"
        Me.Label462.TabIndex = 13
        Me.Label462.Text = "Unit No :"
        '
        'Label463
        '
        Me.Label463.Location = New System.Drawing.Point(6, 39)
        Me.Label463.Size = New System.Drawing.Size(108, 17)
        Me.Label463.Name = "Label463"
        Me.Label463.TabIndex = 14
        Me.Label463.Text = "Comp Last Oil Change :"
        '
        'Label464
        '
        Me.Label464.Location = New System.Drawing.Point(232, 39)
        Me.Label464.Size = New System.Drawing.Size(108, 17)
        Me.Label464.Name = "Label464"
        Me.Label464.TabIndex = 15
        Me.Label464.Text = "Comp Last Overhaul :"
        '
        'Label465
        '
        Me.Label465.Location = New System.Drawing.Point(8, 23)
        Me.Label465.Size = New System.Drawing.Size(108, 17)
        Me.Label465.Name = "Label465"
        Me.Label465.TabIndex = 10
        Me.Label465.Text = "Driver Type :"
        '
        'Label466
        '
        Me.Label466.Location = New System.Drawing.Point(254, 23)
        Me.Label466.Size = New System.Drawing.Size(108, 17)
        Me.Label466.Name = "Label466"
        Me.Label466.TabIndex = 11
        Me.Label466.Text = "Make :"
        '
        'Label467
        '
        Me.Label467.Location = New System.Drawing.Point(8, 49)
        Me.Label467.Size = New System.Drawing.Size(108, 17)
        Me.Label467.Name = "Label467"
        Me.Label467.TabIndex = 12
        Me.Label467.Text = "Model :"
        '
        'Label468
        '
        Me.Label468.Location = New System.Drawing.Point(234, 49)
        Me.Label468.Size = New System.Drawing.Size(108, 17)
        Me.Label468.Name = "Label468"
        Me.Label468.TabIndex = 13
        Me.Label468.Text = "Hp :"
        '
        'Label469
        '
        Me.Label469.Location = New System.Drawing.Point(8, 75)
        Me.Label469.Size = New System.Drawing.Size(108, 17)
        Me.Label469.Name = "Label469"
        Me.Label469.TabIndex = 14
        Me.Label469.Text = "Max RPM :"
        '
        'Label470
        '
        Me.Label470.Location = New System.Drawing.Point(234, 75)
        Me.Label470.Size = New System.Drawing.Size(108, 17)
        Me.Label470.Name = "Label470"
        Me.Label470.TabIndex = 15
        Me.Label470.Text = "Fuel Basis :"
        '
        'Label471
        '
        Me.Label471.Location = New System.Drawing.Point(8, 101)
        Me.Label471.Size = New System.Drawing.Size(108, 17)
        Me.Label471.Name = "Label471"
        Me.Label471.TabIndex = 16
        Me.Label471.Text = "Fuel Rate :"
        '
        'Label472
        '
        Me.Label472.Location = New System.Drawing.Point(8, 127)
        Me.Label472.Size = New System.Drawing.Size(108, 17)
        Me.Label472.Name = "Label472"
        Me.Label472.TabIndex = 17
        Me.Label472.Text = "Last Oil Change :"
        '
        'Label473
        '
        Me.Label473.Location = New System.Drawing.Point(234, 127)
        Me.Label473.Size = New System.Drawing.Size(108, 17)
        Me.Label473.Name = "Label473"
        Me.Label473.TabIndex = 18
        Me.Label473.Text = "Last Overhaul :"
        '
        'Label474
        '
        Me.Label474.Location = New System.Drawing.Point(6, 9)
        Me.Label474.Size = New System.Drawing.Size(108, 17)
        Me.Label474.Name = "Label474"
        Me.Label474.TabIndex = 13
        Me.Label474.Text = "Compressor Make :"
        '
        'Label475
        '
        Me.Label475.Location = New System.Drawing.Point(232, 9)
        Me.Label475.Size = New System.Drawing.Size(108, 17)
        Me.Label475.Name = "Label475"
        Me.Label475.TabIndex = 14
        Me.Label475.Text = "Compressor Model :"
        '
        'Label476
        '
        Me.Label476.Location = New System.Drawing.Point(458, 9)
        Me.Label476.Size = New System.Drawing.Size(108, 17)
        Me.Label476.Name = "Label476"
        Me.Label476.TabIndex = 15
        Me.Label476.Text = "Compressor Stroke :"
        '
        'Label477
        '
        Me.Label477.Location = New System.Drawing.Point(6, 35)
        Me.Label477.Size = New System.Drawing.Size(108, 17)
        Me.Label477.Name = "Label477"
        Me.Label477.TabIndex = 16
        Me.Label477.Text = "Compressor Max RPM :"
        '
        'Label478
        '
        Me.Label478.Location = New System.Drawing.Point(232, 35)
        Me.Label478.Size = New System.Drawing.Size(108, 17)
        Me.Label478.Name = "Label478"
        Me.Label478.TabIndex = 17
        Me.Label478.Text = "Compressor Cyl Stage1 Dia :"
        '
        'Label479
        '
        Me.Label479.Location = New System.Drawing.Point(458, 35)
        Me.Label479.Size = New System.Drawing.Size(108, 17)
        Me.Label479.Name = "Label479"
        Me.Label479.TabIndex = 18
        Me.Label479.Text = "Compressor Cyl Stage1 Type :"
        '
        'Label480
        '
        Me.Label480.Location = New System.Drawing.Point(6, 61)
        Me.Label480.Size = New System.Drawing.Size(108, 17)
        Me.Label480.Name = "Label480"
        Me.Label480.TabIndex = 19
        Me.Label480.Text = "Compressor Cyl Stage1 Number :"
        '
        'Label481
        '
        Me.Label481.Location = New System.Drawing.Point(232, 61)
        Me.Label481.Size = New System.Drawing.Size(108, 17)
        Me.Label481.Name = "Label481"
        Me.Label481.TabIndex = 20
        Me.Label481.Text = "Compressor Cyl Stage2 Dia :"
        '
        'Label482
        '
        Me.Label482.Location = New System.Drawing.Point(458, 61)
        Me.Label482.Size = New System.Drawing.Size(108, 17)
        Me.Label482.Name = "Label482"
        Me.Label482.TabIndex = 21
        Me.Label482.Text = "Compressor Cyl Stage2 Type :"
        '
        'Label483
        '
        Me.Label483.Location = New System.Drawing.Point(6, 87)
        Me.Label483.Size = New System.Drawing.Size(108, 17)
        Me.Label483.Name = "Label483"
        Me.Label483.TabIndex = 22
        Me.Label483.Text = "Compressor Cyl Stage2 Number :"
        '
        'Label484
        '
        Me.Label484.Location = New System.Drawing.Point(232, 87)
        Me.Label484.Size = New System.Drawing.Size(108, 17)
        Me.Label484.Name = "Label484"
        Me.Label484.TabIndex = 23
        Me.Label484.Text = "Compressor Cyl Stage3 Dia :"
        '
        'Label485
        '
        Me.Label485.Location = New System.Drawing.Point(458, 87)
        Me.Label485.Size = New System.Drawing.Size(108, 17)
        Me.Label485.Name = "Label485"
        Me.Label485.TabIndex = 24
        Me.Label485.Text = "Compressor Cyl Stage3 Type ID :"
        '
        'Label486
        '
        Me.Label486.Location = New System.Drawing.Point(6, 113)
        Me.Label486.Size = New System.Drawing.Size(108, 17)
        Me.Label486.Name = "Label486"
        Me.Label486.TabIndex = 25
        Me.Label486.Text = "Compressor Cyl Stage3 Number :"
        '
        'Label487
        '
        Me.Label487.Location = New System.Drawing.Point(6, 199)
        Me.Label487.Size = New System.Drawing.Size(108, 17)
        Me.Label487.Name = "Label487"
        Me.Label487.TabIndex = 16
        Me.Label487.Text = "Compressor Notes :"
        '
        'Label488
        '
        Me.Label488.Location = New System.Drawing.Point(6, 9)
        Me.Label488.Size = New System.Drawing.Size(108, 17)
        Me.Label488.Name = "Label488"
        Me.Label488.TabIndex = 5
        Me.Label488.Text = "Date :"
        '
        'Label489
        '
        Me.Label489.Location = New System.Drawing.Point(8, 23)
        Me.Label489.Size = New System.Drawing.Size(108, 17)
        Me.Label489.Name = "Label489"
        Me.Label489.TabIndex = 7
        Me.Label489.Text = "Setting Depth :"
        '
        'Label490
        '
        Me.Label490.Location = New System.Drawing.Point(234, 23)
        Me.Label490.Size = New System.Drawing.Size(108, 17)
        Me.Label490.Name = "Label490"
        Me.Label490.TabIndex = 8
        Me.Label490.Text = "Hp :"
        '
        'Label491
        '
        Me.Label491.Location = New System.Drawing.Point(8, 49)
        Me.Label491.Size = New System.Drawing.Size(108, 17)
        Me.Label491.Name = "Label491"
        Me.Label491.TabIndex = 9
        Me.Label491.Text = "Amperage :"
        '
        'Label492
        '
        Me.Label492.Location = New System.Drawing.Point(234, 49)
        Me.Label492.Size = New System.Drawing.Size(108, 17)
        Me.Label492.Name = "Label492"
        Me.Label492.TabIndex = 10
        Me.Label492.Text = "Surface Voltage :"
        '
        'Label493
        '
        Me.Label493.Location = New System.Drawing.Point(8, 75)
        Me.Label493.Size = New System.Drawing.Size(108, 17)
        Me.Label493.Name = "Label493"
        Me.Label493.TabIndex = 11
        Me.Label493.Text = "Downhole Equipment :"
        '
        'Label494
        '
        Me.Label494.Location = New System.Drawing.Point(434, 75)
        Me.Label494.Size = New System.Drawing.Size(108, 17)
        Me.Label494.Name = "Label494"
        Me.Label494.TabIndex = 12
        Me.Label494.Text = "Surface Equipment :"
        '
        'Label495
        '
        Me.Label495.Location = New System.Drawing.Point(8, 141)
        Me.Label495.Size = New System.Drawing.Size(108, 17)
        Me.Label495.Name = "Label495"
        Me.Label495.TabIndex = 13
        Me.Label495.Text = "Notes :"
        '
        'Label496
        '
        Me.Label496.Location = New System.Drawing.Point(6, 9)
        Me.Label496.Size = New System.Drawing.Size(108, 17)
        Me.Label496.Name = "Label496"
        Me.Label496.TabIndex = 5
        Me.Label496.Text = "Date :"
        '
        'Label497
        '
        Me.Label497.Location = New System.Drawing.Point(434, 181)
        Me.Label497.Size = New System.Drawing.Size(108, 17)
        Me.Label497.Name = "Label497"
        Me.Label497.TabIndex = 15
        Me.Label497.Text = "Well Notes :"
        '
        'Label498
        '
        Me.Label498.Location = New System.Drawing.Point(6, 9)
        Me.Label498.Size = New System.Drawing.Size(108, 17)
        Me.Label498.Name = "Label498"
        Me.Label498.TabIndex = 5
        Me.Label498.Text = "Date :"
        '
        'Label499
        '
        Me.Label499.Location = New System.Drawing.Point(8, 23)
        Me.Label499.Size = New System.Drawing.Size(108, 17)
        Me.Label499.Name = "Label499"
        Me.Label499.TabIndex = 1
        Me.Label499.Text = "Notes :"
        '
        'Label500
        '
        Me.Label500.Location = New System.Drawing.Point(6, 9)
        Me.Label500.Size = New System.Drawing.Size(108, 17)
        Me.Label500.Name = "Label500"
        Me.Label500.TabIndex = 5
        Me.Label500.Text = "Date :"
        '
        'Label501
        '
        Me.Label501.Location = New System.Drawing.Point(234, 75)
        Me.Label501.Size = New System.Drawing.Size(108, 17)
        Me.Label501.Name = "Label501"
        Me.Label501.TabIndex = 11
        Me.Label501.Text = "Zip :"
        '
        'Label502
        '
        Me.Label502.Location = New System.Drawing.Point(6, 9)
        Me.Label502.Size = New System.Drawing.Size(108, 17)
        Me.Label502.Name = "Label502"
        Me.Label502.TabIndex = 14
        Me.Label502.Text = "Tower Pressure :"
        '
        'Label503
        '
        Me.Label503.Location = New System.Drawing.Point(232, 9)
        Me.Label503.Size = New System.Drawing.Size(108, 17)
        Me.Label503.Name = "Label503"
        Me.Label503.TabIndex = 15
        Me.Label503.Text = "Tower Temperature :"
        '
        'Label504
        '
        Me.Label504.Location = New System.Drawing.Point(6, 35)
        Me.Label504.Size = New System.Drawing.Size(108, 17)
        Me.Label504.Name = "Label504"
        Me.Label504.TabIndex = 16
        Me.Label504.Text = "Accumulator Temperature :"
        '
        'Label505
        '
        Me.Label505.Location = New System.Drawing.Point(232, 35)
        Me.Label505.Size = New System.Drawing.Size(108, 17)
        Me.Label505.Name = "Label505"
        Me.Label505.TabIndex = 17
        Me.Label505.Text = "Still Column Temperature :"
        '
        'Label506
        '
        Me.Label506.Location = New System.Drawing.Point(6, 61)
        Me.Label506.Size = New System.Drawing.Size(108, 17)
        Me.Label506.Name = "Label506"
        Me.Label506.TabIndex = 18
        Me.Label506.Text = "Reboiler Temperature :"
        '
        'Label507
        '
        Me.Label507.Location = New System.Drawing.Point(232, 61)
        Me.Label507.Size = New System.Drawing.Size(108, 17)
        Me.Label507.Name = "Label507"
        Me.Label507.TabIndex = 19
        Me.Label507.Text = "Ambient Temperature :"
        '
        'Label508
        '
        Me.Label508.Location = New System.Drawing.Point(6, 87)
        Me.Label508.Size = New System.Drawing.Size(108, 17)
        Me.Label508.Name = "Label508"
        Me.Label508.TabIndex = 20
        Me.Label508.Text = "Pump Strokes Per Minute :"
        '
        'Label509
        '
        Me.Label509.Location = New System.Drawing.Point(6, 9)
        Me.Label509.Size = New System.Drawing.Size(108, 17)
        Me.Label509.Name = "Label509"
        Me.Label509.TabIndex = 8
        Me.Label509.Text = "Last Oil Change Date :"
        '
        'Label510
        '
        Me.Label510.Location = New System.Drawing.Point(232, 9)
        Me.Label510.Size = New System.Drawing.Size(108, 17)
        Me.Label510.Name = "Label510"
        Me.Label510.TabIndex = 9
        Me.Label510.Text = "Last Oil Change Hours :"
        '
        'Label511
        '
        Me.Label511.Location = New System.Drawing.Point(6, 35)
        Me.Label511.Size = New System.Drawing.Size(108, 17)
        Me.Label511.Name = "Label511"
        Me.Label511.TabIndex = 10
        Me.Label511.Text = "Last Overhaul Date :"
        '
        'Label512
        '
        Me.Label512.Location = New System.Drawing.Point(232, 35)
        Me.Label512.Size = New System.Drawing.Size(108, 17)
        Me.Label512.Name = "Label512"
        Me.Label512.TabIndex = 11
        Me.Label512.Text = "Last Overhaul Hours :"
        '
        'Label513
        '
        Me.Label513.Location = New System.Drawing.Point(6, 9)
        Me.Label513.Size = New System.Drawing.Size(108, 17)
        Me.Label513.Name = "Label513"
        Me.Label513.TabIndex = 2
        Me.Label513.Text = "LACT Meter Factor :"
        '
        'Label514
        '
        Me.Label514.Location = New System.Drawing.Point(6, 9)
        Me.Label514.Size = New System.Drawing.Size(108, 17)
        Me.Label514.Name = "Label514"
        Me.Label514.TabIndex = 2
        Me.Label514.Text = "Water Transfer Meter Factor :"
        '
        'WinPumperPal
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1100, 720)
        Me.Controls.Add(Me.m_tbMain)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.TabControl1)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(800, 500)
        Me.Name = "WinPumperPal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PumperPal"
        CType(Me.m_bsContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsLeaseCentral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsLeaseStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsTapTypeLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsGasMeterTypeLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsLeaseStatusLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsTankTypeLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsTankUseLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsCalcMethodLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsEquipmentGasMeterLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsRunTicketTicketTypeLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsStatusLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsCylStage1Type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsCylStage2Type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsCylStage3Type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsWellheadProducingMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsWellheadReason1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsWellheadReason2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyCompressor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyPlunger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDehydrator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyOtherDaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyOtherMonthly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyRunTicketsTankNumberLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyWaterHaulsTankNumberLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsWaterHaulsTicketTypeLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyCompressorMechReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyPlungerPreviousOneDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyPlungerPreviousTwoDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyStatusStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyStatusProducingMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyStatusReason1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyStatusReason2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PumpingUnitNotesMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpPumpingUnitDriverLastOverhaul.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpPumpingUnitDriverLastOilChange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipmentPumpingUnitDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipmentCompressorDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEquipCompressorDriverLastOverhaul.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEquipCompressorDriverLastOilChange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipCompressorDriverFuelRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipCompressorDriverMaxRPM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipCompressorDriverHP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipCompressorDriverModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipCompressorDriverMake.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipCompressorDriverType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEquipCompressorLastOverhaul.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEquipCompressorLastOilChange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipPumpingUnitFuelBasis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipCompressorFuelBasis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipmentSubPumpDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubPumpAmperage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubPumpHP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubPumpRequiredSurfaceVoltage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubPumpSettingDepth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubPumpNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubPumpSurfaceEquipment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtRunTicketOpenGaugeInch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRunTicketTankNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboActualTicketDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompFuel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_dxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpenReading.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCloseReading.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubPumpDownholeEquipment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipmentWellDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WellZoneTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WellPackerDescMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WellCasingDescMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WellTubingDescMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WellCasingHeadMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WellTubingHeadMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WellPerforationsTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipmentNotesDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipmentOtherDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherTransPumpsMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherTreatersMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterBTUFactor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyCompressorCondReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompressorType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompressorUnitNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEquipCompressorFuelMetered.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDailyDehydTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyDehydComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboWaterHaulTankNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCompressorMechReasonDowntimeCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCompressorCondReasonDowntimeCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBetaRatio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterCalcRateMcfd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyGasMeterDifferentialRoots.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyGasMeterStaticRoots.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDailyPumpingUnitReason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyPumpingUnitDowntime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyRunTicket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsWellheadPumpingUnitReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumpingUnitDriverFuel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatusStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatusProdMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatusReason2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatusReason1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompressorComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWelltestComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTicketComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTicketType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdRunTickets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRunTicket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSealOff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailyTicketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSealOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBHP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgMeterType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyOilMeter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDailyOilMeterUseOdometer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusBHP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTransporter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsTransporterLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipGasMeter2Calc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipGasMeter2Use.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipGasMeter2Type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeter2Coefficient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasMeter2Differential.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasMeter2LinePres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipGasMeter3Calc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipGasMeter3Use.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipGasMeter3Type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeter3Coefficient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasMeter2Rate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasMeter3Rate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasMeter3Differential.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasMeter3LinePres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTktMtrFactor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsEquipmentGasMeter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsEquipmentDataCollected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsEquipmentOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsEquipmentTank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtBottom10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchTop10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtTop10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchBottom9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtBottom9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchTop9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtTop9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchBottom8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtBottom8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchTop8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtTop8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsLeaseSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLeaseSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seGaugeSheetStartDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsPumper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyWaterHauls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyWellTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdWelltest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOilCut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalFluid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHours.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyWellheadDownTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSIHours.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSIPressure.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChokeSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCsgPres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTbgPres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLWTR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeterFactor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeterBbls.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeterReading.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpTicketTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCloseTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpenTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservedTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservedGrav.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBSaw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBblsOil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtRunTicketCloseGaugeInch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtRunTicketCloseGaugeFeet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtRunTicketOpenGaugeFeet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTicketNoRunTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtWaterHaulsOpenGaugeFeet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBblsWater.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtWaterHaulsCloseGaugeInch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtWaterHaulsCloseGaugeFeet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtWaterHaulsOpenGaugeInch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTicketNoWaterHaul.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdWaterHauls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBeforeTrip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAfterFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtSalesTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterDiffRange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterLPRange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterPatmAdd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterTempBase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterPresBase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterPlateSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterTubeDia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterMeterNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterCoefficient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEquipTanks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtTop1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchTop1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtBottom1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchBottom1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtTop2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchTop2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtBottom2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchBottom2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchTop3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtTop3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchBottom3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtBottom3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchTop4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtTop4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchBottom4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtBottom4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchTop5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtTop5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchBottom5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtBottom5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchTop6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtTop6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchBottom6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtBottom6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchTop7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtTop7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchBottom7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtBottom7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchBottom10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchTop11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtTop11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchBottom11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtBottom11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchTop12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtTop12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankInchBottom12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyTankFtBottom12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_lstReportLeases, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGeneralNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit70.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumperMobile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumperFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumperHome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumperWork.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumperZip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumperState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumperCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumperAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumperAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumperCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumperPumper.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit38.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZipCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompanyName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit68.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit72.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactMobileNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactZipCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFaxNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHomePhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailySummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyWaterMeterFactor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyWaterMeterBbls.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyWaterMeterReading.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCalcGas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDailyWaterMeterUseOdometer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterMolePercentH2S.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterMolePercentCO2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterMolePercentN2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterSpecificGravity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterDiff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterLinePres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipGasMeterTempAvg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_dsWinPumperPal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyLACT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDehydrator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEquipGasMeterCalcCoef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsEquipmentCompressor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsEquipmentPumpingUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsEquipmentPlunger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsEquipmentSubPump, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsEquipmentWell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipmentPlungerDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipPlunger.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlungerLubricatorMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlungerMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlungerMaintenanceMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlungerNotesMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlungerBottomHoleAssemblyMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumpingUnitDriverFuelRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumpingUnitDriverMaxRPM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumpingUnitDriverHP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumpingUnitDriverModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumpingUnitDriverMake.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEquipPumpingUnitDriverType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumpingUnitTubingSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_tbDaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_tbLease, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_tbEquipment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyGasMeterMcfdFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyGasMeterCum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyGasMeterPriorCum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyGasMeterTemperature.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyGasMeterDifferential.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyGasMeterLinePressure.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_tbMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDaily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtDailyGasMeterSpotMcfdFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasScada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasScadaI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasScadaLinePressure.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProducingMethod_.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboReasons1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboReasons2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFreq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWtrSpGr2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChlorides2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTbgPres2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUpstreamPres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInletSepPres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSuctionPres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSuctionTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInterstagePres1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInterstageTemp1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInterstagePres2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInterstageTemp2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDischargePres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDischargeTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoolerOutletTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompOilPress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMechDowntime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCondDowntime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPlungerCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCycleCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAvgTripTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOffTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyDehydTowerPres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyDehydTowerTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyDehydAccumTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyDehydStillColTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyDehydReboilerTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyDehydAmbientTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyDehydPumpSPM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvWelltest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNotForAllocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoeff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboWelltestMeterType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMcfd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFluidLevel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJtFluid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalJoints.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumpDepth2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPumpSub.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusTbgPres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusCsgPres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusChoke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusSiPres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusSIHours.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusDownTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatusComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyOtherDailySPGW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyOtherDailyEMeter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyOtherDailySPM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyOtherDailyPlunger.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyOtherMonthlyEMeter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDailyOtherMonthlyGaugeNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdLease, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLeaseSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeaseNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEquipGasMeterShowSpot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEquipGasMeterShowScada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PumpingUnitMakeTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PumpingUnitDesignationTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PumpingUnitStrokeLengthTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PumpingUnitStrokePerMinTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PumpingUnitPumpDiameterTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PumpingUnitPumpDepthTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorMakeTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorModelTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorStrokeTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorMaxRPMTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorCylStage1DiaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorCylStage1NumberTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorCylStage2DiaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorCylStage2NumberTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorCylStage3DiaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorCylStage3NumberTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorCylStage1TypeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorCylStage2TypeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorCylStage3TypeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompressorNotesMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WellNotesMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDailyWaterMeter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsTicketTypeLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_bsDispositionCodeLookup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.grpPumpingUnitPumpingSpecifications.ResumeLayout(False)
        Me.grpEquipCompressorDriver.ResumeLayout(False)
        Me.pnlEquipSubPump.ResumeLayout(False)
        Me.grpEquipSubPump.ResumeLayout(False)
        Me.grpDailyCompressorDriverInfo.ResumeLayout(False)
        Me.pnlEquipCompressorRecipInfo.ResumeLayout(False)
        Me.pnlDailyGasMeterDisplacement.ResumeLayout(False)
        Me.pnlDailyGasMeter.ResumeLayout(False)
        Me.pnlDailyGasMeterRoots.ResumeLayout(False)
        Me.grpDailyPumpingUnitDriver.ResumeLayout(False)
        Me.grpDailyPumpingUnit.ResumeLayout(False)
        Me.grpEquipGasMeter2.ResumeLayout(False)
        Me.grpGasMeter2.ResumeLayout(False)
        Me.grpEquipGasMeter3.ResumeLayout(False)
        Me.grpGasMeter3.ResumeLayout(False)
        Me.pnlTnkGauges.ResumeLayout(False)
        Me.pnlLACT.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.m_gbTank9.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.m_gbTank8.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.cmOptions.ResumeLayout(False)
        Me.m_pnlWellhead.ResumeLayout(False)
        Me.grpWellhead.ResumeLayout(False)
        Me.m_pnlRunTickets.ResumeLayout(False)
        Me.grpRunTickets.ResumeLayout(False)
        Me.grpOilMeter.ResumeLayout(False)
        Me.grpTicketDetails.ResumeLayout(False)
        Me.grpTicket.ResumeLayout(False)
        Me.grpWaterHauls.ResumeLayout(False)
        Me.grpWaterHaulsTicket.ResumeLayout(False)
        Me.m_pnlPlunger.ResumeLayout(False)
        Me.grpPlunger.ResumeLayout(False)
        Me.pnlEquipTanks.ResumeLayout(False)
        Me.pnlEquipOther.ResumeLayout(False)
        Me.m_pnlReports.ResumeLayout(False)
        Me.grpReports.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.grpReportLeases.ResumeLayout(False)
        Me.m_pnlGeneralNotes.ResumeLayout(False)
        Me.grpRouteNotes.ResumeLayout(False)
        Me.m_pnlOptionsPumper.ResumeLayout(False)
        Me.GroupBox44.ResumeLayout(False)
        Me.m_pnlCompany.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.m_bnContacts.ResumeLayout(False)
        Me.tpDailyWaterMeter.ResumeLayout(False)
        Me.m_pnlWaterMeter.ResumeLayout(False)
        Me.grpWaterMeter.ResumeLayout(False)
        Me.grpGasProp.ResumeLayout(False)
        Me.grpGasMeterFlowCond.ResumeLayout(False)
        Me.grpTanks7Thru12.ResumeLayout(False)
        Me.grpEquipWell.ResumeLayout(False)
        Me.pnlEquipNotes.ResumeLayout(False)
        Me.grpEquipNotes.ResumeLayout(False)
        Me.grpEquipOther.ResumeLayout(False)
        Me.pnlEquipmentPlunger.ResumeLayout(False)
        Me.grpEquipTanks.ResumeLayout(False)
        Me.grpEquipPlunger.ResumeLayout(False)
        Me.grpEquipPumpingUnitDriver.ResumeLayout(False)
        Me.tpDailyGasMeter.ResumeLayout(False)
        Me.tpDailyTanks.ResumeLayout(False)
        Me.tpDailyWellhead.ResumeLayout(False)
        Me.tpDailyRunTickets.ResumeLayout(False)
        Me.tpDailyWaterHauls.ResumeLayout(False)
        Me.tpDailyCompressor.ResumeLayout(False)
        Me.tpDailyPlunger.ResumeLayout(False)
        Me.tpDailyDehydrator.ResumeLayout(False)
        Me.tpDailyWelltest.ResumeLayout(False)
        Me.tpDailyStatus.ResumeLayout(False)
        Me.tpDailyOther.ResumeLayout(False)
        Me.tpInformation.ResumeLayout(False)
        Me.tpLeaseNotes.ResumeLayout(False)
        Me.tpEquipDataCollected.ResumeLayout(False)
        Me.tpEquipGasMeter.ResumeLayout(False)
        Me.tpEquipTanks.ResumeLayout(False)
        Me.tpEquipOther.ResumeLayout(False)
        Me.m_pnlGasMeter.ResumeLayout(False)
        Me.grpGasMeter.ResumeLayout(False)
        Me.tpMainDaily.ResumeLayout(False)
        Me.tpMainLeases.ResumeLayout(False)
        Me.tpMainEquipment.ResumeLayout(False)
        Me.tpMainReports.ResumeLayout(False)
        Me.tpMainNotes.ResumeLayout(False)
        Me.tpMainPumper.ResumeLayout(False)
        Me.tpMainCompany.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.m_pnlDailyTanks.ResumeLayout(False)
        Me.m_gbTank1.ResumeLayout(False)
        Me.m_gbTank2.ResumeLayout(False)
        Me.m_gbTank3.ResumeLayout(False)
        Me.m_gbTank4.ResumeLayout(False)
        Me.m_gbTank5.ResumeLayout(False)
        Me.m_gbTank6.ResumeLayout(False)
        Me.m_gbTank7.ResumeLayout(False)
        Me.m_gbTank10.ResumeLayout(False)
        Me.m_gbTank11.ResumeLayout(False)
        Me.m_gbTank12.ResumeLayout(False)
        Me.grpScada.ResumeLayout(False)
        Me.grpDailyOtherDaily.ResumeLayout(False)
        Me.grpDailyOtherMonthly.ResumeLayout(False)
        Me.pnlLeaseButtons.ResumeLayout(False)
        Me.tpEquipPumpingUnit.ResumeLayout(False)
        Me.tpEquipPlunger.ResumeLayout(False)
        Me.tpEquipCompressor.ResumeLayout(False)
        Me.tpEquipSubPump.ResumeLayout(False)
        Me.tpEquipWell.ResumeLayout(False)
        Me.tpEquipNotes.ResumeLayout(False)
        Me.pnlEquipDataCollected.ResumeLayout(False)
        Me.m_gboxRequiredWelltest.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.PerformLayout()
        Me.TabPage13.PerformLayout()
        Me.TabPage14.PerformLayout()
        Me.grpPumpingUnitPumpingSpecifications.PerformLayout()
        Me.grpEquipCompressorDriver.PerformLayout()
        Me.pnlEquipSubPump.PerformLayout()
        Me.grpEquipSubPump.PerformLayout()
        Me.grpDailyCompressorDriverInfo.PerformLayout()
        Me.pnlEquipCompressorRecipInfo.PerformLayout()
        Me.pnlDailyGasMeterDisplacement.PerformLayout()
        Me.pnlDailyGasMeter.PerformLayout()
        Me.pnlDailyGasMeterRoots.PerformLayout()
        Me.grpDailyPumpingUnitDriver.PerformLayout()
        Me.grpDailyPumpingUnit.PerformLayout()
        Me.grpEquipGasMeter2.PerformLayout()
        Me.grpGasMeter2.PerformLayout()
        Me.grpEquipGasMeter3.PerformLayout()
        Me.grpGasMeter3.PerformLayout()
        Me.pnlTnkGauges.PerformLayout()
        Me.pnlLACT.PerformLayout()
        Me.Panel8.PerformLayout()
        Me.m_gbTank9.PerformLayout()
        Me.Panel6.PerformLayout()
        Me.Panel25.PerformLayout()
        Me.m_gbTank8.PerformLayout()
        Me.Panel26.PerformLayout()
        Me.Panel27.PerformLayout()
        Me.m_pnlWellhead.PerformLayout()
        Me.grpWellhead.PerformLayout()
        Me.m_pnlRunTickets.PerformLayout()
        Me.grpRunTickets.PerformLayout()
        Me.grpOilMeter.PerformLayout()
        Me.grpTicketDetails.PerformLayout()
        Me.grpTicket.PerformLayout()
        Me.grpWaterHauls.PerformLayout()
        Me.grpWaterHaulsTicket.PerformLayout()
        Me.m_pnlPlunger.PerformLayout()
        Me.grpPlunger.PerformLayout()
        Me.pnlEquipTanks.PerformLayout()
        Me.pnlEquipOther.PerformLayout()
        Me.m_pnlReports.PerformLayout()
        Me.grpReports.PerformLayout()
        Me.GroupBox45.PerformLayout()
        Me.grpReportLeases.PerformLayout()
        Me.m_pnlGeneralNotes.PerformLayout()
        Me.grpRouteNotes.PerformLayout()
        Me.m_pnlOptionsPumper.PerformLayout()
        Me.GroupBox44.PerformLayout()
        Me.m_pnlCompany.PerformLayout()
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.PerformLayout()
        Me.Panel32.PerformLayout()
        Me.m_bnContacts.PerformLayout()
        Me.tpDailyWaterMeter.PerformLayout()
        Me.m_pnlWaterMeter.PerformLayout()
        Me.grpWaterMeter.PerformLayout()
        Me.grpGasProp.PerformLayout()
        Me.grpGasMeterFlowCond.PerformLayout()
        Me.grpTanks7Thru12.PerformLayout()
        Me.grpEquipWell.PerformLayout()
        Me.pnlEquipNotes.PerformLayout()
        Me.grpEquipNotes.PerformLayout()
        Me.grpEquipOther.PerformLayout()
        Me.pnlEquipmentPlunger.PerformLayout()
        Me.grpEquipTanks.PerformLayout()
        Me.grpEquipPlunger.PerformLayout()
        Me.grpEquipPumpingUnitDriver.PerformLayout()
        Me.tpDailyGasMeter.PerformLayout()
        Me.tpDailyTanks.PerformLayout()
        Me.tpDailyWellhead.PerformLayout()
        Me.tpDailyRunTickets.PerformLayout()
        Me.tpDailyWaterHauls.PerformLayout()
        Me.tpDailyCompressor.PerformLayout()
        Me.tpDailyPlunger.PerformLayout()
        Me.tpDailyDehydrator.PerformLayout()
        Me.tpDailyWelltest.PerformLayout()
        Me.tpDailyStatus.PerformLayout()
        Me.tpDailyOther.PerformLayout()
        Me.tpInformation.PerformLayout()
        Me.tpLeaseNotes.PerformLayout()
        Me.tpEquipDataCollected.PerformLayout()
        Me.tpEquipGasMeter.PerformLayout()
        Me.tpEquipTanks.PerformLayout()
        Me.tpEquipOther.PerformLayout()
        Me.m_pnlGasMeter.PerformLayout()
        Me.grpGasMeter.PerformLayout()
        Me.tpMainDaily.PerformLayout()
        Me.tpMainLeases.PerformLayout()
        Me.tpMainEquipment.PerformLayout()
        Me.tpMainReports.PerformLayout()
        Me.tpMainNotes.PerformLayout()
        Me.tpMainPumper.PerformLayout()
        Me.tpMainCompany.PerformLayout()
        Me.pnlHeader.PerformLayout()
        Me.m_pnlDailyTanks.PerformLayout()
        Me.m_gbTank1.PerformLayout()
        Me.m_gbTank2.PerformLayout()
        Me.m_gbTank3.PerformLayout()
        Me.m_gbTank4.PerformLayout()
        Me.m_gbTank5.PerformLayout()
        Me.m_gbTank6.PerformLayout()
        Me.m_gbTank7.PerformLayout()
        Me.m_gbTank10.PerformLayout()
        Me.m_gbTank11.PerformLayout()
        Me.m_gbTank12.PerformLayout()
        Me.grpScada.PerformLayout()
        Me.grpDailyOtherDaily.PerformLayout()
        Me.grpDailyOtherMonthly.PerformLayout()
        Me.pnlLeaseButtons.PerformLayout()
        Me.tpEquipPumpingUnit.PerformLayout()
        Me.tpEquipPlunger.PerformLayout()
        Me.tpEquipCompressor.PerformLayout()
        Me.tpEquipSubPump.PerformLayout()
        Me.tpEquipWell.PerformLayout()
        Me.tpEquipNotes.PerformLayout()
        Me.pnlEquipDataCollected.PerformLayout()
        Me.m_gboxRequiredWelltest.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents m_tbMain As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tpMainDaily As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpMainLeases As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpMainEquipment As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpMainReports As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpMainNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpMainPumper As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpMainCompany As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblLeaseOrWell As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents grdDaily As DevExpress.XtraGrid.GridControl
    Friend WithEvents imlValidation As System.Windows.Forms.ImageList
    Friend WithEvents tsSendRoute As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsRetrieveRoute As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsChangeRoute As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsCreateRoute As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsTransferLeases As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBackup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsRestore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDatabaseMaintenance As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsRollOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLoadSCADA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsChangePropertyNumber As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsChangePumperNumber As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsChangeCompanyName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsCheckForEquipRecords As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSetDateForTesting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsCheckForUpdates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsShortcutKeys As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsTechnicalSupportInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsRemoteSupport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsTeamViewer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSupremo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGasProduction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOilProduction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWaterProduction As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents colGasInjection As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGasBuyBack As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGasFlare As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubPumpFrequency As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLWTR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWaterSpecGrav As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChlorides As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents m_pnlDailyTanks As System.Windows.Forms.Panel
    Friend WithEvents m_gbTank1 As System.Windows.Forms.GroupBox
    Friend WithEvents m_gbTank2 As System.Windows.Forms.GroupBox
    Friend WithEvents m_gbTank3 As System.Windows.Forms.GroupBox
    Friend WithEvents m_gbTank4 As System.Windows.Forms.GroupBox
    Friend WithEvents m_gbTank5 As System.Windows.Forms.GroupBox
    Friend WithEvents m_gbTank6 As System.Windows.Forms.GroupBox
    Friend WithEvents m_gbTank7 As System.Windows.Forms.GroupBox
    Friend WithEvents m_gbTank10 As System.Windows.Forms.GroupBox
    Friend WithEvents m_gbTank11 As System.Windows.Forms.GroupBox
    Friend WithEvents m_gbTank12 As System.Windows.Forms.GroupBox
    Friend WithEvents m_lblDailyTankUse1 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankUse2 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankUse3 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankUse4 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankUse5 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankUse6 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankUse7 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankUse10 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankUse11 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankUse12 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankBbl1 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankBbl2 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankBbl3 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankBbl4 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankBbl5 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankBbl6 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankBbl7 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankBbl10 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankBbl11 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankBbl12 As System.Windows.Forms.Label
    Friend WithEvents lblTankPurchNo1 As System.Windows.Forms.Label
    Friend WithEvents lblTankPurchNo2 As System.Windows.Forms.Label
    Friend WithEvents lblTankPurchNo3 As System.Windows.Forms.Label
    Friend WithEvents lblTankPurchNo4 As System.Windows.Forms.Label
    Friend WithEvents lblTankPurchNo5 As System.Windows.Forms.Label
    Friend WithEvents lblTankPurchNo6 As System.Windows.Forms.Label
    Friend WithEvents lblTankPurchNo8 As System.Windows.Forms.Label
    Friend WithEvents lblTankPurchNo9 As System.Windows.Forms.Label
    Friend WithEvents lblTankPurchNo10 As System.Windows.Forms.Label
    Friend WithEvents lblTankPurchNo11 As System.Windows.Forms.Label
    Friend WithEvents lblTankPurchNo12 As System.Windows.Forms.Label
    Friend WithEvents lblTankStock1 As System.Windows.Forms.Label
    Friend WithEvents lblTankStock2 As System.Windows.Forms.Label
    Friend WithEvents lblTankStock3 As System.Windows.Forms.Label
    Friend WithEvents lblTankStock4 As System.Windows.Forms.Label
    Friend WithEvents lblTankStock5 As System.Windows.Forms.Label
    Friend WithEvents lblTankStock6 As System.Windows.Forms.Label
    Friend WithEvents lblTankStock7 As System.Windows.Forms.Label
    Friend WithEvents lblTankStock8 As System.Windows.Forms.Label
    Friend WithEvents lblTankStock9 As System.Windows.Forms.Label
    Friend WithEvents lblTankStock10 As System.Windows.Forms.Label
    Friend WithEvents lblTankStock11 As System.Windows.Forms.Label
    Friend WithEvents lblTankStock12 As System.Windows.Forms.Label
    Friend WithEvents m_txtDailyGasMeterSpotMcfdFlow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSpotMcfd As System.Windows.Forms.Label
    Friend WithEvents grpScada As System.Windows.Forms.GroupBox
    Friend WithEvents txtGasScada As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGasScadaI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGasScadaLinePressure As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDailyGasMeterDifferential As System.Windows.Forms.Label
    Friend WithEvents lblDailyGasMeterLinePressure As System.Windows.Forms.Label
    Friend WithEvents cboStatus As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboProducingMethod_ As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboReasons1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboReasons2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtFreq As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFreq As System.Windows.Forms.Label
    Friend WithEvents btnClearCommentsAndReasons As System.Windows.Forms.Button
    Friend WithEvents lblLWTR As System.Windows.Forms.Label
    Friend WithEvents lblWtrSpGr As System.Windows.Forms.Label
    Friend WithEvents txtWtrSpGr2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblChlorides As System.Windows.Forms.Label
    Friend WithEvents txtChlorides2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTbgPres2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTbgPres2 As System.Windows.Forms.Label
    Friend WithEvents txtUpstreamPres As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUpstreamPres As System.Windows.Forms.Label
    Friend WithEvents txtInletSepPres As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSuctionPres As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSuctionTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInterstagePres1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInterstageTemp1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInterstagePres2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInterstageTemp2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDischargePres As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDischargeTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCoolerOutletTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCompOilPress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMechDowntime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCondDowntime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPlungerCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCycleCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAvgTripTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOffTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyDehydTowerPres As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyDehydTowerTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyDehydAccumTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyDehydStillColTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyDehydReboilerTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyDehydAmbientTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyDehydPumpSPM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gvWelltest As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSaveWelltest As System.Windows.Forms.Button
    Friend WithEvents btnDeleteWelltest As System.Windows.Forms.Button
    Friend WithEvents lblWelltestDate As System.Windows.Forms.Label
    Friend WithEvents chkNotForAllocation As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtLP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDiff As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCoeff As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGasTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboWelltestMeterType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtMcfd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMcfd As System.Windows.Forms.Label
    Friend WithEvents txtFluidLevel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtJtFluid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalJoints As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPumpDepth2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPumpSub As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grdStatus As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStatus As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSaveStatus As System.Windows.Forms.Button
    Friend WithEvents btnDeleteStatus As System.Windows.Forms.Button
    Friend WithEvents btnStatusClearCommentsAndReasons As System.Windows.Forms.Button
    Friend WithEvents txtStatusTbgPres As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStatusCsgPres As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStatusChoke As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStatusSiPres As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStatusSIHours As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStatusDownTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStatusComment As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblStatusDowntimeReason1 As System.Windows.Forms.Label
    Friend WithEvents lblStatusDowntimeReason2 As System.Windows.Forms.Label
    Friend WithEvents grpDailyOtherDaily As System.Windows.Forms.GroupBox
    Friend WithEvents grpDailyOtherMonthly As System.Windows.Forms.GroupBox
    Friend WithEvents txtDailyOtherDailySPGW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyOtherDailyEMeter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyOtherDailySPM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyOtherDailyPlunger As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyOtherMonthlyEMeter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyOtherMonthlyGaugeNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents pnlLeaseButtons As System.Windows.Forms.Panel
    Friend WithEvents m_btnAddLease As System.Windows.Forms.Button
    Friend WithEvents m_btnSaveLease As System.Windows.Forms.Button
    Friend WithEvents m_btnDeleteLease As System.Windows.Forms.Button
    Friend WithEvents btnLeaseFirst As System.Windows.Forms.Button
    Friend WithEvents btnLeaseUp As System.Windows.Forms.Button
    Friend WithEvents btnLeaseDown As System.Windows.Forms.Button
    Friend WithEvents btnLeaseLast As System.Windows.Forms.Button
    Friend WithEvents grdLease As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLeaseSummary As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtLeaseNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents tpEquipPumpingUnit As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpEquipPlunger As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpEquipCompressor As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpEquipSubPump As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpEquipWell As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpEquipNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pnlEquipDataCollected As System.Windows.Forms.Panel
    Friend WithEvents m_cboxRunTickets As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxWellTest As System.Windows.Forms.CheckBox
    Friend WithEvents m_gboxRequiredWelltest As System.Windows.Forms.GroupBox
    Friend WithEvents m_cboxGasMeter As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxTanks As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxWellhead As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxWaterHauls As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxCompressor As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxPlunger As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxDehydrator As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxStatus As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxOther As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxShowLoadWater As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxWelltestOilReq As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxWelltestWaterReq As System.Windows.Forms.CheckBox
    Friend WithEvents m_cboxWelltestGasReq As System.Windows.Forms.CheckBox
    Friend WithEvents cboEquipGasMeterTapType As System.Windows.Forms.ComboBox
    Friend WithEvents chkEquipGasMeterShowSpot As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkEquipGasMeterShowScada As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Width2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Height2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarrelsPerInch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PurchaseNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PumpingUnitMakeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PumpingUnitDesignationTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PumpingUnitStrokeLengthTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PumpingUnitStrokePerMinTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PumpingUnitPumpDiameterTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PumpingUnitPumpDepthTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CompressorMakeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CompressorModelTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CompressorStrokeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CompressorMaxRPMTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CompressorCylStage1DiaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CompressorCylStage1NumberTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CompressorCylStage2DiaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CompressorCylStage2NumberTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CompressorCylStage3DiaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CompressorCylStage3NumberTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CompressorCylStage1TypeLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CompressorCylStage2TypeLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CompressorCylStage3TypeLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CompressorNotesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents WellNotesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cboReportBy As System.Windows.Forms.ComboBox
    Friend WithEvents cboReportByList As System.Windows.Forms.ComboBox
    Friend WithEvents lblReportBy As System.Windows.Forms.Label
    Friend WithEvents lblReportByList As System.Windows.Forms.Label
    Friend WithEvents btnSaveGroup As System.Windows.Forms.Button
    Friend WithEvents btnDeleteGroup As System.Windows.Forms.Button
    Friend WithEvents chkReportAdvancedLeaseSelection As System.Windows.Forms.CheckBox
    Friend WithEvents BindingNavigatorMoveNextItem7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents m_bsDailyWaterMeter As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsTicketTypeLookup As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDispositionCodeLookup As System.Windows.Forms.BindingSource
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Label331 As System.Windows.Forms.Label
    Friend WithEvents Label332 As System.Windows.Forms.Label
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents Label334 As System.Windows.Forms.Label
    Friend WithEvents Label335 As System.Windows.Forms.Label
    Friend WithEvents Label336 As System.Windows.Forms.Label
    Friend WithEvents Label337 As System.Windows.Forms.Label
    Friend WithEvents Label338 As System.Windows.Forms.Label
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents Label340 As System.Windows.Forms.Label
    Friend WithEvents Label341 As System.Windows.Forms.Label
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents Label344 As System.Windows.Forms.Label
    Friend WithEvents Label345 As System.Windows.Forms.Label
    Friend WithEvents Label346 As System.Windows.Forms.Label
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents Label348 As System.Windows.Forms.Label
    Friend WithEvents Label349 As System.Windows.Forms.Label
    Friend WithEvents Label350 As System.Windows.Forms.Label
    Friend WithEvents Label351 As System.Windows.Forms.Label
    Friend WithEvents Label352 As System.Windows.Forms.Label
    Friend WithEvents Label353 As System.Windows.Forms.Label
    Friend WithEvents Label354 As System.Windows.Forms.Label
    Friend WithEvents Label355 As System.Windows.Forms.Label
    Friend WithEvents Label356 As System.Windows.Forms.Label
    Friend WithEvents Label357 As System.Windows.Forms.Label
    Friend WithEvents Label358 As System.Windows.Forms.Label
    Friend WithEvents Label359 As System.Windows.Forms.Label
    Friend WithEvents Label360 As System.Windows.Forms.Label
    Friend WithEvents Label361 As System.Windows.Forms.Label
    Friend WithEvents Label362 As System.Windows.Forms.Label
    Friend WithEvents Label363 As System.Windows.Forms.Label
    Friend WithEvents Label364 As System.Windows.Forms.Label
    Friend WithEvents Label365 As System.Windows.Forms.Label
    Friend WithEvents Label366 As System.Windows.Forms.Label
    Friend WithEvents Label367 As System.Windows.Forms.Label
    Friend WithEvents Label368 As System.Windows.Forms.Label
    Friend WithEvents Label369 As System.Windows.Forms.Label
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents Label373 As System.Windows.Forms.Label
    Friend WithEvents Label374 As System.Windows.Forms.Label
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Label389 As System.Windows.Forms.Label
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents Label391 As System.Windows.Forms.Label
    Friend WithEvents Label392 As System.Windows.Forms.Label
    Friend WithEvents Label393 As System.Windows.Forms.Label
    Friend WithEvents Label394 As System.Windows.Forms.Label
    Friend WithEvents Label395 As System.Windows.Forms.Label
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents Label397 As System.Windows.Forms.Label
    Friend WithEvents Label398 As System.Windows.Forms.Label
    Friend WithEvents Label399 As System.Windows.Forms.Label
    Friend WithEvents Label400 As System.Windows.Forms.Label
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents Label411 As System.Windows.Forms.Label
    Friend WithEvents Label412 As System.Windows.Forms.Label
    Friend WithEvents Label413 As System.Windows.Forms.Label
    Friend WithEvents Label414 As System.Windows.Forms.Label
    Friend WithEvents Label415 As System.Windows.Forms.Label
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents Label417 As System.Windows.Forms.Label
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents Label423 As System.Windows.Forms.Label
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents Label425 As System.Windows.Forms.Label
    Friend WithEvents Label426 As System.Windows.Forms.Label
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents Label433 As System.Windows.Forms.Label
    Friend WithEvents Label434 As System.Windows.Forms.Label
    Friend WithEvents Label435 As System.Windows.Forms.Label
    Friend WithEvents Label436 As System.Windows.Forms.Label
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents Label440 As System.Windows.Forms.Label
    Friend WithEvents Label441 As System.Windows.Forms.Label
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents Label443 As System.Windows.Forms.Label
    Friend WithEvents Label444 As System.Windows.Forms.Label
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents Label447 As System.Windows.Forms.Label
    Friend WithEvents Label448 As System.Windows.Forms.Label
    Friend WithEvents Label449 As System.Windows.Forms.Label
    Friend WithEvents Label450 As System.Windows.Forms.Label
    Friend WithEvents Label451 As System.Windows.Forms.Label
    Friend WithEvents Label452 As System.Windows.Forms.Label
    Friend WithEvents Label453 As System.Windows.Forms.Label
    Friend WithEvents Label454 As System.Windows.Forms.Label
    Friend WithEvents Label455 As System.Windows.Forms.Label
    Friend WithEvents Label456 As System.Windows.Forms.Label
    Friend WithEvents Label457 As System.Windows.Forms.Label
    Friend WithEvents Label458 As System.Windows.Forms.Label
    Friend WithEvents Label459 As System.Windows.Forms.Label
    Friend WithEvents Label460 As System.Windows.Forms.Label
    Friend WithEvents Label461 As System.Windows.Forms.Label
    Friend WithEvents Label462 As System.Windows.Forms.Label
    Friend WithEvents Label463 As System.Windows.Forms.Label
    Friend WithEvents Label464 As System.Windows.Forms.Label
    Friend WithEvents Label465 As System.Windows.Forms.Label
    Friend WithEvents Label466 As System.Windows.Forms.Label
    Friend WithEvents Label467 As System.Windows.Forms.Label
    Friend WithEvents Label468 As System.Windows.Forms.Label
    Friend WithEvents Label469 As System.Windows.Forms.Label
    Friend WithEvents Label470 As System.Windows.Forms.Label
    Friend WithEvents Label471 As System.Windows.Forms.Label
    Friend WithEvents Label472 As System.Windows.Forms.Label
    Friend WithEvents Label473 As System.Windows.Forms.Label
    Friend WithEvents Label474 As System.Windows.Forms.Label
    Friend WithEvents Label475 As System.Windows.Forms.Label
    Friend WithEvents Label476 As System.Windows.Forms.Label
    Friend WithEvents Label477 As System.Windows.Forms.Label
    Friend WithEvents Label478 As System.Windows.Forms.Label
    Friend WithEvents Label479 As System.Windows.Forms.Label
    Friend WithEvents Label480 As System.Windows.Forms.Label
    Friend WithEvents Label481 As System.Windows.Forms.Label
    Friend WithEvents Label482 As System.Windows.Forms.Label
    Friend WithEvents Label483 As System.Windows.Forms.Label
    Friend WithEvents Label484 As System.Windows.Forms.Label
    Friend WithEvents Label485 As System.Windows.Forms.Label
    Friend WithEvents Label486 As System.Windows.Forms.Label
    Friend WithEvents Label487 As System.Windows.Forms.Label
    Friend WithEvents Label488 As System.Windows.Forms.Label
    Friend WithEvents Label489 As System.Windows.Forms.Label
    Friend WithEvents Label490 As System.Windows.Forms.Label
    Friend WithEvents Label491 As System.Windows.Forms.Label
    Friend WithEvents Label492 As System.Windows.Forms.Label
    Friend WithEvents Label493 As System.Windows.Forms.Label
    Friend WithEvents Label494 As System.Windows.Forms.Label
    Friend WithEvents Label495 As System.Windows.Forms.Label
    Friend WithEvents Label496 As System.Windows.Forms.Label
    Friend WithEvents Label497 As System.Windows.Forms.Label
    Friend WithEvents Label498 As System.Windows.Forms.Label
    Friend WithEvents Label499 As System.Windows.Forms.Label
    Friend WithEvents Label500 As System.Windows.Forms.Label
    Friend WithEvents Label501 As System.Windows.Forms.Label
    Friend WithEvents Label502 As System.Windows.Forms.Label
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents Label506 As System.Windows.Forms.Label
    Friend WithEvents Label507 As System.Windows.Forms.Label
    Friend WithEvents Label508 As System.Windows.Forms.Label
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents Label510 As System.Windows.Forms.Label
    Friend WithEvents Label511 As System.Windows.Forms.Label
    Friend WithEvents Label512 As System.Windows.Forms.Label
    Friend WithEvents Label513 As System.Windows.Forms.Label
    Friend WithEvents Label514 As System.Windows.Forms.Label
End Class
