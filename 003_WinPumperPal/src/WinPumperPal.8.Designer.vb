Partial Class WinPumperPal
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblTankPurchNo7 As System.Windows.Forms.Label
    Friend WithEvents tpDailyWaterMeter As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents m_pnlWaterMeter As System.Windows.Forms.Panel
    Friend WithEvents grpWaterMeter As System.Windows.Forms.GroupBox
    Friend WithEvents lblDailyPriorWaterMeterReading As System.Windows.Forms.Label
    Friend WithEvents txtDailyWaterMeterFactor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyWaterMeterBbls As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDailyWaterMeterReading As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents chkCalcGas As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDailyWaterMeterUseOdometer As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents m_cboxWaterMeter As System.Windows.Forms.CheckBox
    Friend WithEvents lblPurchNo As System.Windows.Forms.Label
    Friend WithEvents lblPurchNo2 As System.Windows.Forms.Label
    Friend WithEvents btnEquipGasMeterCalcCoef As System.Windows.Forms.Button
    Friend WithEvents grpGasProp As System.Windows.Forms.GroupBox
    Friend WithEvents txtEquipGasMeterMolePercentH2S As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipGasMeterMolePercentCO2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipGasMeterMolePercentN2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipGasMeterSpecificGravity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents grpGasMeterFlowCond As System.Windows.Forms.GroupBox
    Friend WithEvents txtEquipGasMeterDiff As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEquipGasMeterDiff As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEquipGasMeterLinePres As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEquipGasMeterLinePres As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEquipGasMeterTempAvg As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEquipGasMeterCalcRateMcfd2 As DevExpress.XtraEditors.LabelControl
End Class
