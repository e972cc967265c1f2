Partial Class WinPumperPal
    Inherits System.Windows.Forms.Form

    Friend WithEvents m_txtRunTicketCloseGaugeFeet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtRunTicketOpenGaugeFeet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTicketNoRunTicket As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents grpWaterHauls As System.Windows.Forms.GroupBox
    Friend WithEvents btnSaveWaterHaul As System.Windows.Forms.Button
    Friend WithEvents btnDeleteWaterHaul As System.Windows.Forms.Button
    Friend WithEvents btnAddWaterHaul As System.Windows.Forms.Button
    Friend WithEvents grpWaterHaulsTicket As System.Windows.Forms.GroupBox
    Friend WithEvents m_txtWaterHaulsOpenGaugeFeet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBblsWater As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtWaterHaulsCloseGaugeInch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtWaterHaulsCloseGaugeFeet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtWaterHaulsOpenGaugeInch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents txtTicketNoWaterHaul As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboWaterTicketType As System.Windows.Forms.ComboBox
    Friend WithEvents grdWaterHauls As System.Windows.Forms.DataGridView
    Friend WithEvents m_pnlPlunger As System.Windows.Forms.Panel
    Friend WithEvents grpPlunger As System.Windows.Forms.GroupBox
    Friend WithEvents lblDatePlunger As System.Windows.Forms.Label
    Friend WithEvents txtBeforeTrip As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAfterFlow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtSalesTime As DevExpress.XtraEditors.TextEdit
End Class
