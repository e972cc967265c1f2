Partial Class WinPumperPal
    Inherits System.Windows.Forms.Form

    Friend WithEvents PumpingUnitNotesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents dtpPumpingUnitDriverLastOverhaul As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpPumpingUnitDriverLastOilChange As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnSavePumpingUnit As System.Windows.Forms.Button
    Friend WithEvents btnDeletePumpingUnit As System.Windows.Forms.Button
    Friend WithEvents cboEquipmentPumpingUnitDate As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnAddPumpingUnit As System.Windows.Forms.Button
    Friend WithEvents grpPumpingUnitPumpingSpecifications As System.Windows.Forms.GroupBox
    Friend WithEvents btnSaveCompressor As System.Windows.Forms.Button
    Friend WithEvents btnDeleteCompressor As System.Windows.Forms.Button
    Friend WithEvents cboEquipmentCompressorDate As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnAddCompressor As System.Windows.Forms.Button
    Friend WithEvents grpEquipCompressorDriver As System.Windows.Forms.GroupBox
    Friend WithEvents dtpEquipCompressorDriverLastOverhaul As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpEquipCompressorDriverLastOilChange As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtEquipCompressorDriverFuelRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipCompressorDriverMaxRPM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipCompressorDriverHP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipCompressorDriverModel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEquipCompressorDriverMake As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboEquipCompressorDriverType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents pnlEquipSubPump As System.Windows.Forms.Panel
    Friend WithEvents dtpEquipCompressorLastOverhaul As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpEquipCompressorLastOilChange As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboEquipPumpingUnitFuelBasis As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboEquipCompressorFuelBasis As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnSaveSubPump As System.Windows.Forms.Button
    Friend WithEvents btnDeleteSubPump As System.Windows.Forms.Button
    Friend WithEvents cboEquipmentSubPumpDate As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnAddSubPump As System.Windows.Forms.Button
    Friend WithEvents grpEquipSubPump As System.Windows.Forms.GroupBox
    Friend WithEvents txtSubPumpAmperage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSubPumpHP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSubPumpRequiredSurfaceVoltage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSubPumpSettingDepth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSubPumpNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtSubPumpSurfaceEquipment As DevExpress.XtraEditors.MemoEdit
End Class
