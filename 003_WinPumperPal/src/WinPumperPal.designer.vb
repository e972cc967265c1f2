Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls


Partial Public Class WinPumperPal
      Inherits System.Windows.Forms.Form

      '
      'm_tbDaily
      '
      Friend WithEvents m_tbDaily As DevExpress.XtraTab.XtraTabControl


      Friend WithEvents tpDailyGasMeter As DevExpress.XtraTab.XtraTabPage
      Friend WithEvents tpDailyTanks As DevExpress.XtraTab.XtraTabPage


      Friend WithEvents tpDailyWellhead As DevExpress.XtraTab.XtraTabPage
      Friend WithEvents tpDailyRunTickets As DevExpress.XtraTab.XtraTabPage


      Friend WithEvents tpDailyWaterHauls As DevExpress.XtraTab.XtraTabPage
      Friend WithEvents tpDailyCompressor As DevExpress.XtraTab.XtraTabPage
      Friend WithEvents tpDailyPlunger As DevExpress.XtraTab.XtraTabPage
      Friend WithEvents tpDailyDehydrator As DevExpress.XtraTab.XtraTabPage
      Friend WithEvents tpDailyWelltest As DevExpress.XtraTab.XtraTabPage
      Friend WithEvents tpDailyStatus As DevExpress.XtraTab.XtraTabPage
      Friend WithEvents tpDailyOther As DevExpress.XtraTab.XtraTabPage


      '
      ' m_tbLease
      '
      Friend WithEvents m_tbLease As DevExpress.XtraTab.XtraTabControl


      Friend WithEvents tpInformation As DevExpress.XtraTab.XtraTabPage
      Friend WithEvents tpLeaseNotes As DevExpress.XtraTab.XtraTabPage

      '
      'm_tbEquipment
      '
      Friend WithEvents m_tbEquipment As DevExpress.XtraTab.XtraTabControl


      Friend WithEvents tpEquipDataCollected As DevExpress.XtraTab.XtraTabPage
      Friend WithEvents tpEquipGasMeter As DevExpress.XtraTab.XtraTabPage
      Friend WithEvents tpEquipTanks As DevExpress.XtraTab.XtraTabPage
      Friend WithEvents tpEquipOther As DevExpress.XtraTab.XtraTabPage

      '
      ' m_pnlGasMeter
      '
      Friend WithEvents m_pnlGasMeter As Panel
      Friend WithEvents grpGasMeter As GroupBox
      Friend WithEvents m_txtDailyGasMeterMcfdFlow As DevExpress.XtraEditors.TextEdit

      Friend WithEvents m_txtDailyGasMeterCum As TextEdit

      Friend WithEvents m_txtDailyGasMeterPriorCum As TextEdit

      Friend WithEvents m_lblDailyGasMeterChartType As Label
      Friend WithEvents m_lblDailyGasMeterPriorCumCaption As Label
      Friend WithEvents m_lblDailyGasMeterCumCaption As Label

      Friend WithEvents m_txtDailyGasMeterTemperature As TextEdit

      Friend WithEvents m_txtDailyGasMeterDifferential As TextEdit

      Friend WithEvents m_txtDailyGasMeterLinePressure As TextEdit

      Friend WithEvents m_lblDailyGasMeterPlateSize As Label
      Friend WithEvents m_lblDailyGasMeterCoefficient As Label

  End Class
