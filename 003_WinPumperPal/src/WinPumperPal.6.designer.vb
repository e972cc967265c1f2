Partial Class WinPumperPal
    Inherits System.Windows.Forms.Form

    Friend WithEvents cboEquipGasMeterType As System.Windows.Forms.ComboBox
    Friend WithEvents txtEquipGasMeterDiffRange As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipGasMeterLPRange As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipGasMeterPatmAdd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipGasMeterTempBase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipGasMeterPresBase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipGasMeterPlateSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipGasMeterTubeDia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipGasMeterMeterNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipGasMeterCoefficient As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEquipGasMeterTempBase As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEquipGasMeterPresBase As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlEquipTanks As System.Windows.Forms.Panel
    Friend WithEvents grdEquipTanks As System.Windows.Forms.DataGridView
    Friend WithEvents pnlEquipOther As System.Windows.Forms.Panel
    Friend WithEvents m_pnlReports As System.Windows.Forms.Panel
    Friend WithEvents grpReports As System.Windows.Forms.GroupBox
    Friend WithEvents cboReportType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents dtpReportMonth As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpReportEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpReportBeginDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_lblReportMonth As System.Windows.Forms.Label
    Friend WithEvents m_lblReportEndDate As System.Windows.Forms.Label
    Friend WithEvents m_lblReportBeginDate As System.Windows.Forms.Label
    Friend WithEvents grpReportLeases As System.Windows.Forms.GroupBox
End Class
