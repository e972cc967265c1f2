Imports WinPumperPal
Imports System.Windows.Forms

Namespace Global.WinPumperPal
Partial Class WinPumperPal
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents txtPumpStrokesPerMinute As System.Windows.Forms.TextBox
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents txtTowerTemperature As System.Windows.Forms.TextBox
    Friend WithEvents txtStillColumnTemperature As System.Windows.Forms.TextBox
    Friend WithEvents txtAmbientTemperature As System.Windows.Forms.TextBox
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents txtAccumulatorTemperature As System.Windows.Forms.TextBox
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents txtReboilerTemperature As System.Windows.Forms.TextBox
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents txtTowerPressure As System.Windows.Forms.TextBox
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents txtLastOverhaulHours As System.Windows.Forms.TextBox
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents txtLastOilChangeHours As System.Windows.Forms.TextBox
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents txtLastOverhaulDate As System.Windows.Forms.TextBox
    Friend WithEvents txtWaterTransferMeterFactor As System.Windows.Forms.TextBox
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents txtLastOilChangeDate As System.Windows.Forms.TextBox
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents txtLACTMeterFactor As System.Windows.Forms.TextBox

    ' The fields commented out below are declared in the other WinPumperPal pieces (m_dsWinPumperPal in WinPumperPal.8.vb).
    'Friend WithEvents m_dsWinLorneTo As WinLorneTo_DataAccessPkg.DSWinLorneTo
    'Friend WithEvents m_bsLeaseSummary As System.Windows.Forms.BindingSource
    'Friend WithEvents m_bsCompany As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsContact As System.Windows.Forms.BindingSource
    'Friend WithEvents m_bsEquipmentGasMeter As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsLookup As System.Windows.Forms.BindingSource
    'Friend WithEvents m_bsEquipmentDataCollected As System.Windows.Forms.BindingSource
    'Friend WithEvents m_bsEquipmentOther As System.Windows.Forms.BindingSource
    'Friend WithEvents m_bsEquipmentTank As System.Windows.Forms.BindingSource
    'Friend WithEvents m_bsPumper As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsLeaseCentral As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsLeaseStatus As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsTapTypeLookup As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsGasMeterTypeLookup As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsLeaseStatusLookup As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsTankTypeLookup As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsTankUseLookup As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsCalcMethodLookup As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsEquipmentGasMeterLookup As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsRunTicketTicketTypeLookup As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsStatusLookup As System.Windows.Forms.BindingSource
    'Friend WithEvents m_bsDailyRunTicket As System.Windows.Forms.BindingSource
    'Friend WithEvents m_bsDailyWaterHauls As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsCylStage1Type As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsCylStage2Type As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsCylStage3Type As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsWellheadProducingMethod As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsWellheadReason1 As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsWellheadReason2 As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyCompressor As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyPlunger As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDehydrator As System.Windows.Forms.BindingSource
    'Friend WithEvents m_bsDailyWellTest As System.Windows.Forms.BindingSource
    'Friend WithEvents m_bsDailyStatus As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyOtherDaily As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyOtherMonthly As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyRunTicketsTankNumberLookup As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyWaterHaulsTankNumberLookup As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsWaterHaulsTicketTypeLookup As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyCompressorMechReason As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyPlungerPreviousOneDay As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyPlungerPreviousTwoDay As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyStatusStatus As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyStatusProducingMethod As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyStatusReason1 As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsDailyStatusReason2 As System.Windows.Forms.BindingSource

End Class
End Namespace
