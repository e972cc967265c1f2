Partial Class WinPumperPal
    Inherits System.Windows.Forms.Form

    Friend WithEvents m_txtDailyTankFtBottom10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents m_txtDailyTankInchTop10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtTop10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents m_gbTank9 As System.Windows.Forms.GroupBox
    Friend WithEvents m_lblDailyTankUse9 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankBbl9 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents m_txtDailyTankInchBottom9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtBottom9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents m_txtDailyTankInchTop9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtTop9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents m_gbTank8 As System.Windows.Forms.GroupBox
    Friend WithEvents m_lblDailyTankUse8 As System.Windows.Forms.Label
    Friend WithEvents m_lblDailyTankBbl8 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents m_txtDailyTankInchBottom8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtBottom8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents m_txtDailyTankInchTop8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtTop8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
End Class
