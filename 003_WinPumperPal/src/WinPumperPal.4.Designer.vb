Partial Class WinPumperPal
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents m_pnlRunTickets As System.Windows.Forms.Panel

    Friend WithEvents grpRunTickets As System.Windows.Forms.GroupBox
    Friend WithEvents btnSaveRunTicket As System.Windows.Forms.Button
    Friend WithEvents btnDeleteRunTicket As System.Windows.Forms.Button
    Friend WithEvents btnAddRunTicket As System.Windows.Forms.Button
    Friend WithEvents grpOilMeter As System.Windows.Forms.GroupBox
    Friend WithEvents lblPriorMeterReading As System.Windows.Forms.Label
    Friend WithEvents txtMeterFactor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMeterBbls As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMeterReading As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents grpTicketDetails As System.Windows.Forms.GroupBox
    Friend WithEvents dtpTicketTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents txtTicketDate As System.Windows.Forms.TextBox
    Friend WithEvents txtCloseTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOpenTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtObservedTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtObservedGrav As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBSaw As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grpTicket As System.Windows.Forms.GroupBox
    Friend WithEvents txtDispositionCode As System.Windows.Forms.TextBox
    Friend WithEvents txtBblsOil As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtRunTicketCloseGaugeInch As DevExpress.XtraEditors.TextEdit
End Class
