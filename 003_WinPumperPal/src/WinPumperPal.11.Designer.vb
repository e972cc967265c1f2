Imports WinPumperPal.BLL
Imports DevExpress.Utils

Partial Class WinPumperPal
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtSubPumpDownholeEquipment As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnSaveEquipWell As System.Windows.Forms.Button
    Friend WithEvents btnDeleteEquipWell As System.Windows.Forms.Button
    Friend WithEvents cboEquipmentWellDate As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnAddEquipWell As System.Windows.Forms.Button
    Friend WithEvents WellZoneTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents WellPackerDescMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents WellCasingDescMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents WellTubingDescMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents WellCasingHeadMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents WellTubingHeadMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents WellPerforationsTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSaveEquipNotes As System.Windows.Forms.Button
    Friend WithEvents btnDeleteEquipNotes As System.Windows.Forms.Button
    Friend WithEvents cboEquipmentNotesDate As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnAddEquipNotes As System.Windows.Forms.Button
    Friend WithEvents btnSaveEquipOther As System.Windows.Forms.Button
    Friend WithEvents btnDeleteEquipOther As System.Windows.Forms.Button
    Friend WithEvents cboEquipmentOtherDate As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnAddEquipOther As System.Windows.Forms.Button
    Friend WithEvents OtherTransPumpsMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents OtherTreatersMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnCalcPumpEfficiencyWelltest As System.Windows.Forms.Button
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents lblPumpEfficiency As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents txtEquipGasMeterBTUFactor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_bsDailyCompressorCondReason As System.Windows.Forms.BindingSource
    Friend WithEvents cboEquipGasMeterCalcType As System.Windows.Forms.ComboBox
    Friend WithEvents lblEquipGasMeterCalcType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBetaRatio2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDailyCompressorLastCompOilChange As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents lblDailyCompressorHp As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents lblDailyCompressorDriverType As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents btnCompOilChange As System.Windows.Forms.Button
    Friend WithEvents btnCompEngineOilChange As System.Windows.Forms.Button
    Friend WithEvents txtCompressorType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtCompressorUnitNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pnlEquipCompressorRecipInfo As System.Windows.Forms.Panel
    Friend WithEvents lblDailyCompressorModel As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents lblDailyCompressorType As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents chkEquipCompressorFuelMetered As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtpDailyDehydTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents txtDailyDehydComments As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cboWaterHaulTankNumber As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lTkNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lTktType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lTktNo As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
