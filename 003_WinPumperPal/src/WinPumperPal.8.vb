' Runs the Daily tab of the pumper form. prvLoadDailySummary reads the property's equipment record
' for the end date and uses its flags to do four things: switch the meter bindings between the
' LACT and oil meter sources, enable or disable each equipment sub-page, show or hide optional
' grid columns and tank gauges, and then load the daily rows for the chosen date range. A set of
' m_bIsDaily...Selected flags records which sub-page is active. The loader uses them to return to
' that page, or else falls back to the first enabled page; prvSaveDailyTables2 runs the active
' page's deselect handler, and prvDailyDeselected clears the flags when the tab is left. Column
' positions come from each grid column's Tag, which the loader restores first so its moves start
' from the same layout every time.
Option Explicit On


Imports System.Drawing.Printing
Imports WinPumperPal_DataAccessPkg

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region "Declares"
    ''' <summary>
    ''' Typed dataset holding the Daily and EquipmentTank tables that the loader below clears and
    ''' reads.
    ''' </summary>
    Friend WithEvents m_dsWinPumperPal As WinPumperPal_DataAccessPkg.DSWinPumperPal
    ''' <summary>
    ''' Binding source the four meter controls attach to when the equipment oil meter type is LACT;
    ''' m_bsDailyOilMeter takes its place for OILMTR.
    ''' </summary>
    Friend WithEvents m_bsDailyLACT As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Its value is the date the equipment record is looked up for and also the end of the range
    ''' loaded into the daily grid.
    ''' </summary>
    Friend WithEvents m_dtpEndDate As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Only used as the start of the range passed to the daily load; hidden with the end picker and
    ''' both labels when the tab is left.
    ''' </summary>
    Friend WithEvents m_dtpBeginDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_lbEndDate As System.Windows.Forms.Label
    Friend WithEvents m_lbBeginDate As System.Windows.Forms.Label
    ''' <summary>
    ''' Shown only when the tank count worked out by the loader is above 6.
    ''' </summary>
    Friend WithEvents grpTanks7Thru12 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each column keeps its default position in Tag, which the loader reads back before showing or
    ''' moving optional columns.
    ''' </summary>
    Friend WithEvents gvDaily As DevExpress.XtraGrid.Views.Grid.GridView

    'Daily
    '.........................................................................................
    Private m_sProdMethLT As String
    ''' <summary>
    ''' LACT or OILMTR selects which binding source feeds the meter controls; an empty value is
    ''' treated as LACT, and any other value leaves the controls unbound.
    ''' </summary>
    Private m_sOilMeterType As String
    ''' <summary>
    ''' Copy of the end picker's value taken at load time, used for the equipment lookup and the
    ''' summary load.
    ''' </summary>
    Private m_dtmDate As DateTime
    ''' <summary>
    ''' First day of the month containing m_dtmDate, as returned by Util.GetBeginOfMonth.
    ''' </summary>
    Private m_dtmMonth As DateTime
    ''' <summary>
    ''' Date of the equipment record found, used to load the gas meter row for that same record.
    ''' </summary>
    Private m_dtmEquipDate As DateTime
    ''' <summary>
    ''' Highest tank count from an earlier load; it is raised before m_iEquipNoTanks is reset, so
    ''' the loader never lowers it.
    ''' </summary>
    Private m_iEquipNoTanksMax As Integer
    ''' <summary>
    ''' Set True when no equipment record exists for the end date, False when one is found.
    ''' </summary>
    Private bNoEquipment As Boolean     'Use to report off of did not get equipment data
    '.........................................................................................
    Private m_bIsDailyGasMeterSelected As Boolean       'Locate where you left off when you come back to the daily tab
    '.........................................................................................
    '.........................................................................................
    Private bTabChanged1stActive As Boolean
#End Region
    'Tab Daily subroutines
    '.........................................................................................
    Private Sub prvDailyDeselected()
        ' Hides the date range controls, which belong only to the Daily tab, before handing off to
        ' m_tbDaily_Deselecting2.
        m_dtpBeginDate.Visible = False
        m_dtpEndDate.Visible = False
        m_lbBeginDate.Visible = False
        m_lbEndDate.Visible = False

        ' Called before the flags are cleared, so it still sees which sub-page was active.
        m_tbDaily_Deselecting2()

        ' With every sub-page flag False, the next prvLoadDailySummary finds nothing to return to
        ' and picks the first enabled page; the equipment, company and pumper initialized flags
        ' and both menu flags are cleared as well.
        m_bIsDailyGasMeterSelected = False
        m_bIsDailyTanksSelected = False
        m_bIsDailyWellHeadSelected = False
        m_bIsDailyRunTicketSelected = False
        m_bIsDailyWaterHaulsSelected = False
        m_bIsDailyWaterMeterSelected = False
        m_bIsDailyPlungerSelected = False
        m_bIsDailyCompressorSelected = False
        m_bIsDailyDehydratorSelected = False
        m_bIsDailyStatusSelected = False
        m_bIsDailyWellTestSelected = False
        m_bIsEquipmentInitialized = False
        m_bIsCompanyInitialized = False
        m_bIsPumperInitialized = False
        m_bIsEquipmentMenuActive = False
        m_bIsDailyOtherSelected = False
        m_bIsDailyMenuActive = False
    End Sub

    ' Save all changed records in Daily section
    '.........................................................................................
    Private Sub prvSaveDailyTables()
        ' Every Daily save routine is called unconditionally and in this fixed order, whichever
        ' sub-page is showing.
        prvSaveDailySummary()
        prvSaveDailyLACT()

        prvSaveDailyWaterMeter()
        prvSaveDailyCompressor()
        prvSaveDailyPlunger()

        prvSaveDailyDehydrator()
        ' WellTest and Status are the only saves here that take an argument, both passed True.
        prvSaveDailyWellTest(True)
        prvSaveDailyStatus(True)
        prvSaveDailyOtherDaily()

        ' Monthly Other data is saved last, after the daily Other rows.
        prvSaveDailyOtherMonthly()
    End Sub

    ''' <summary>
    ''' Commits only the sub-page that is currently active by running its deselect handler, then
    ''' sets its flag back to True so the page still counts as selected and prvLoadDailySummary can
    ''' return to it. The ElseIf chain acts on the first flag found set, in the order listed, and
    ''' does nothing if none is set.
    ''' </summary>
    Private Sub prvSaveDailyTables2()
        If m_bIsDailyGasMeterSelected Then
            prvDailyGasMeterDeselected()
            m_bIsDailyGasMeterSelected = True
        ElseIf m_bIsDailyTanksSelected Then
            prvDailyTanksDeselected()
            m_bIsDailyTanksSelected = True
        ElseIf m_bIsDailyWellHeadSelected Then
            prvDailyWellheadDeselected()
            m_bIsDailyWellHeadSelected = True
        ElseIf m_bIsDailyRunTicketSelected Then
            prvDailyRunTicketDeselected()
            m_bIsDailyRunTicketSelected = True
        ElseIf m_bIsDailyWaterHaulsSelected Then
            prvDailyWaterHaulsDeselected()
            m_bIsDailyWaterHaulsSelected = True
        ElseIf m_bIsDailyWaterMeterSelected Then
            prvDailyWaterMeterDeselected()
            m_bIsDailyWaterMeterSelected = True
        ElseIf m_bIsDailyCompressorSelected Then
            prvDailyCompressorDeselected()
            m_bIsDailyCompressorSelected = True
        ElseIf m_bIsDailyPlungerSelected Then
            prvDailyPlungerDeselected()
            m_bIsDailyPlungerSelected = True
        ElseIf m_bIsDailyDehydratorSelected Then
            prvDailyDehydratorDeselected()
            m_bIsDailyDehydratorSelected = True
        ElseIf m_bIsDailyWellTestSelected Then
            prvDailyWellTestDeselected()
            m_bIsDailyWellTestSelected = True
        ElseIf m_bIsDailyStatusSelected Then
            prvDailyStatusDeselected()
            m_bIsDailyStatusSelected = True
        ElseIf m_bIsDailyOtherSelected Then
            ' The Other page has two handlers, monthly then daily, and both are run before its
            ' flag is set again.
            prvDailyOtherMonthlyDeselected()
            prvDailyOtherDailyDeselected()
            m_bIsDailyOtherSelected = True
        End If

    End Sub
    'Load all records in Daily section
    '.........................................................................................
    Private Sub prvLoadDailySummary()
        Dim column As DevExpress.XtraGrid.Columns.GridColumn
        For Each column In gvDaily.Columns
            ' Resets every column to the position stored in its Tag; the inserts below are placed
            ' relative to other columns' current indexes, so without this each reload would start
            ' from the previous load's layout.
            column.VisibleIndex = Convert.ToInt16(column.Tag)
        Next

        ' Stays False unless the fallback at the end picks a page, in which case it is set True
        ' before m_tbDaily_Selected2 runs.
        bTabChanged1stActive = False
        Dim drEquipmentDataCollected As DSWinPumperPal.EquipmentDataCollectedRow
        ' Nothing loads until a property is chosen; pages, columns and selection are then left as
        ' they were.
        If m_sPropertyNumber Is Nothing = False Then

            'Get Nearest Equipment Date
            m_dtmDate = m_dtpEndDate.Value
            ' The month start is derived from the same end date used for the lookup.
            m_dtmMonth = Util.GetBeginOfMonth(m_dtmDate)
            ' Loads the equipment-data-collected rows for the property and end date; the current
            ' row from that load decides everything below, and Nothing means no equipment was
            ' found.
            prvLoadEquipmentDataCollectedLast(m_sPropertyNumber, m_dtmDate)
            drEquipmentDataCollected = prvGetCurrentEquipmentDataCollectedRow()

            d(m_sPropertyNumber & "|" & m_sLeaseName & "|" & m_dtmDate.ToString("MM/dd/yy"))

            d(Format(Now, "hh:mm:ss"))
            ' Everything down to the summary load depends on the record; its absence takes the
            ' Else branch that disables every page.
            If drEquipmentDataCollected Is Nothing = False Then
                ' Example: an OilMeterType of OILMTR rebinds the four meter controls to
                ' m_bsDailyOilMeter and relabels the group Oil Meter; an empty value falls back to
                ' LACT.
                m_sOilMeterType = Util.MNStr(drEquipmentDataCollected("OilMeterType"))
                If m_sOilMeterType.Length = 0 Then m_sOilMeterType = "LACT"
                'Reset pointers based on Lact or Oil Meter
                txtMeterBbls.DataBindings.Clear()
                ' All four bindings are cleared before new ones are added, since a control cannot
                ' hold two bindings for the same property; with an unmatched type they stay
                ' unbound and the group caption is unchanged.
                txtMeterReading.DataBindings.Clear()
                lblPriorMeterReading.DataBindings.Clear()
                txtMeterFactor.DataBindings.Clear()
                Select Case m_sOilMeterType
                    Case "LACT"
                        grpOilMeter.Text = "&1 Lact Meter"
                        ' Bbls is formatted N2 and the prior reading N1, both written back on
                        ' validation; reading and factor use default formatting.
                        txtMeterBbls.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyLACT, "Bbls", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
                        txtMeterReading.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyLACT, "MtrReading", True))
                        lblPriorMeterReading.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailyLACT, "PriorMtrReading", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N1"))
                        txtMeterFactor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyLACT, "MtrFactor", True))

                    Case "OILMTR"
                        grpOilMeter.Text = "&1 Oil Meter"
                        txtMeterBbls.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyOilMeter, "Bbls", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
                        txtMeterReading.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyOilMeter, "MtrReading", True))
                        lblPriorMeterReading.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.m_bsDailyOilMeter, "PriorMtrReading", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N1"))
                        txtMeterFactor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.m_bsDailyOilMeter, "MtrFactor", True))

                End Select

                ' The record's own date, not the end date, is used for the gas meter load below.
                m_dtmEquipDate = drEquipmentDataCollected._Date
                bNoEquipment = False
                'If Daily Equipment Records are found then show their tabs
                If drEquipmentDataCollected Is Nothing = False Then
                    ' The gas meter flag enables its sub-page and also decides which gas columns
                    ' the grid shows.
                    If Util.MNBln(drEquipmentDataCollected("EquipDatGasMeter")) Then
                        tpDailyGasMeter.PageEnabled = True
                        prvLoadEquipmentGasMeter(m_sPropertyNumber, m_dtmEquipDate)

                        Dim drEquipmentGasMeter As DSWinPumperPal.EquipmentGasMeterRow
                        drEquipmentGasMeter = prvGetCurrentEquipmentGasMeterRow()
                        ' Meters 2 and 3 each have a use, and a column shows if either meter has
                        ' the matching use. Example: GasMeter2Use FLARE and GasMeter3Use GASINJ
                        ' show GasFlare and GasInjection and hide GasBuyBack.
                        If Util.MNStr(drEquipmentGasMeter("GasMeter2Use")) = "GASINJ" Or _
                           Util.MNStr(drEquipmentGasMeter("GasMeter3Use")) = "GASINJ" Then
                            gvDaily.Columns.Item("GasInjection").Visible = True
                        Else
                            gvDaily.Columns.Item("GasInjection").Visible = False
                        End If
                        If Util.MNStr(drEquipmentGasMeter("GasMeter2Use")) = "BUYBACK" Or _
                           Util.MNStr(drEquipmentGasMeter("GasMeter3Use")) = "BUYBACK" Then
                            gvDaily.Columns.Item("GasBuyBack").Visible = True
                        Else
                            gvDaily.Columns.Item("GasBuyBack").Visible = False
                        End If
                        If Util.MNStr(drEquipmentGasMeter("GasMeter2Use")) = "FLARE" Or _
                           Util.MNStr(drEquipmentGasMeter("GasMeter3Use")) = "FLARE" Then
                            gvDaily.Columns.Item("GasFlare").Visible = True
                        Else
                            gvDaily.Columns.Item("GasFlare").Visible = False
                        End If
                        ' The cumulative gas column shows only for meter type DISPLAC.
                        If Util.MNStr(drEquipmentGasMeter("GasMeterType")) = "DISPLAC" Then
                            gvDaily.Columns.Item("GasCum").Visible = True
                        Else
                            gvDaily.Columns.Item("GasCum").Visible = False
                        End If
                    Else
                        ' Without gas meter data all four optional gas columns are hidden along
                        ' with the page.
                        tpDailyGasMeter.PageEnabled = False
                        gvDaily.Columns.Item("GasInjection").Visible = False
                        gvDaily.Columns.Item("GasBuyBack").Visible = False
                        gvDaily.Columns.Item("GasFlare").Visible = False
                        gvDaily.Columns.Item("GasCum").Visible = False
                    End If
                    ' Each remaining flag enables or disables one sub-page; a disabled page stops
                    ' the remembered selection below from being restored.
                    If Util.MNBln(drEquipmentDataCollected("EquipDatTanks")) Then
                        tpDailyTanks.PageEnabled = True
                    Else
                        tpDailyTanks.PageEnabled = False
                    End If
                    If Util.MNBln(drEquipmentDataCollected("EquipDatWellhead")) Then
                        tpDailyWellhead.PageEnabled = True
                    Else
                        tpDailyWellhead.PageEnabled = False
                    End If
                    If Util.MNBln(drEquipmentDataCollected("EquipDatRunTickets")) Then
                        tpDailyRunTickets.PageEnabled = True
                    Else
                        tpDailyRunTickets.PageEnabled = False
                    End If
                    If Util.MNBln(drEquipmentDataCollected("EquipDatWaterHauls")) Then
                        tpDailyWaterHauls.PageEnabled = True
                    Else
                        tpDailyWaterHauls.PageEnabled = False
                    End If
                    If Util.MNBln(drEquipmentDataCollected("EquipDatWaterMeter")) Then
                        tpDailyWaterMeter.PageEnabled = True
                    Else
                        tpDailyWaterMeter.PageEnabled = False
                    End If
                    If Util.MNBln(drEquipmentDataCollected("EquipDatCompressor")) Then
                        tpDailyCompressor.PageEnabled = True
                    Else
                        tpDailyCompressor.PageEnabled = False
                    End If
                    If Util.MNBln(drEquipmentDataCollected("EquipDatPlunger")) Then
                        tpDailyPlunger.PageEnabled = True
                    Else
                        tpDailyPlunger.PageEnabled = False
                    End If
                    If Util.MNBln(drEquipmentDataCollected("EquipDatDehydrator")) Then
                        tpDailyDehydrator.PageEnabled = True
                    Else
                        tpDailyDehydrator.PageEnabled = False
                    End If
                    If Util.MNBln(drEquipmentDataCollected("EquipDatWellTest")) Then
                        tpDailyWelltest.PageEnabled = True
                    Else
                        tpDailyWelltest.PageEnabled = False
                    End If

                    If Util.MNBln(drEquipmentDataCollected("EquipDatStatus")) Then
                        tpDailyStatus.PageEnabled = True
                    Else
                        tpDailyStatus.PageEnabled = False
                    End If
                    If Util.MNBln(drEquipmentDataCollected("EquipDatOther")) Then
                        tpDailyOther.PageEnabled = True
                    Else
                        tpDailyOther.PageEnabled = False
                    End If
                End If
                Dim iLastColIndex As Integer = 0
                ' BHP and SubPumpFrequency go straight after CasingPressure only when the
                ' production method is SUB PUMP and bShowBHPForSubPump is set. Example:
                ' CasingPressure at index 5 puts BHP at 6 and SubPumpFrequency at 7.
                If (m_sProdMethLT = "SUB PUMP") And bShowBHPForSubPump Then
                    iLastColIndex = gvDaily.Columns.Item("CasingPressure").VisibleIndex
                    gvDaily.Columns.Item("BHP").Visible = True
                    gvDaily.Columns.Item("SubPumpFrequency").Visible = True
                    gvDaily.Columns.Item("BHP").VisibleIndex = iLastColIndex + 1
                    gvDaily.Columns.Item("SubPumpFrequency").VisibleIndex = iLastColIndex + 2
                Else
                    gvDaily.Columns.Item("BHP").Visible = False
                    gvDaily.Columns.Item("SubPumpFrequency").Visible = False
                End If
                ' Example: WaterProduction at index 10 puts LWTR at 11, WaterSpecGrav at 12 and
                ' Chlorides at 13.
                If Util.MNBln(drEquipmentDataCollected("ShowLoadWater")) Then
                    iLastColIndex = gvDaily.Columns.Item("WaterProduction").VisibleIndex
                    gvDaily.Columns.Item("LWTR").Visible = True
                    gvDaily.Columns.Item("WaterSpecGrav").Visible = True
                    gvDaily.Columns.Item("Chlorides").Visible = True
                    gvDaily.Columns.Item("LWTR").VisibleIndex = iLastColIndex + 1
                    gvDaily.Columns.Item("WaterSpecGrav").VisibleIndex = iLastColIndex + 2
                    gvDaily.Columns.Item("Chlorides").VisibleIndex = iLastColIndex + 3
                Else
                    gvDaily.Columns.Item("LWTR").Visible = False
                    gvDaily.Columns.Item("WaterSpecGrav").Visible = False
                    gvDaily.Columns.Item("Chlorides").Visible = False
                End If

                'Show Tank Gauges 7 thru 12
                If m_iEquipNoTanks > m_iEquipNoTanksMax Then m_iEquipNoTanksMax = m_iEquipNoTanks
                ' Reset so a property with no tank data, or only <None> tanks, ends at 0 and hides
                ' the 7 to 12 group.
                m_iEquipNoTanks = 0
                If (Util.MNBln(drEquipmentDataCollected("EquipDatTanks"))) Then
                    ' Loads tank rows for the equipment record's property and date into
                    ' EquipmentTank.
                    prvLoadEquipmentTank(drEquipmentDataCollected.PropertyNumber, drEquipmentDataCollected._Date)
                    ' Comments' position is read once, before any gauge is moved, and every gauge
                    ' is inserted relative to it.
                    Dim iLastTankColIndex As Integer = gvDaily.Columns.Item("Comments").VisibleIndex
                    Dim drWkEquipTanks As DataRow
                    For Each drWkEquipTanks In m_dsWinPumperPal.EquipmentTank.Rows()
                        ' Tanks typed <None> hide their gauge column; every other tank shows it
                        ' and sets m_iEquipNoTanks to its TankNo, so the count ends as the TankNo
                        ' of the last such row in table order.
                        If drWkEquipTanks("Type") = "<None>" Then
                            gvDaily.Columns.Item("TankGauge" & drWkEquipTanks("TankNo").ToString.Trim).Visible = False
                        Else
                            gvDaily.Columns.Item("TankGauge" & drWkEquipTanks("TankNo").ToString.Trim).Visible = True
                            m_iEquipNoTanks = Util.MNInt(drWkEquipTanks("TankNo"))
                        End If
                    Next
                    ' Each visible gauge is moved to just after Comments, counting down from 12;
                    ' each move pushes the ones placed earlier to the right, so the gauges end in
                    ' ascending order 1, 2, 3 and so on after Comments.
                    For K As Integer = 12 To 1 Step -1
                        If gvDaily.Columns.Item("TankGauge" & K.ToString.Trim).Visible Then
                            gvDaily.Columns.Item("TankGauge" & K.ToString.Trim).VisibleIndex = iLastTankColIndex + 1
                        End If
                    Next
                Else
                    ' With no tank data all twelve gauge columns are hidden.
                    For K As Integer = 12 To 1 Step -1
                        gvDaily.Columns.Item("TankGauge" & K.ToString.Trim).Visible = False
                    Next
                End If
                ' Example: tanks 1 to 8 with 7 and 8 typed give a count of 8 and show the group; a
                ' last typed tank of 6 hides it.
                If m_iEquipNoTanks > 6 Then
                    grpTanks7Thru12.Visible = True
                Else
                    grpTanks7Thru12.Visible = False
                End If

                ' The overload taking property, date and range loads the daily rows only after
                ' pages and columns are set.
                prvLoadDailySummary(m_sPropertyNumber, m_dtmDate, m_dtpBeginDate.Value, m_dtpEndDate.Value)
            Else
                ' No equipment record: every sub-page is disabled and the Daily table is emptied,
                ' so the grid shows no rows; column layout stays as restored from Tag.
                bNoEquipment = True
                tpDailyGasMeter.PageEnabled = False
                tpDailyTanks.PageEnabled = False
                tpDailyWellhead.PageEnabled = False
                tpDailyRunTickets.PageEnabled = False
                tpDailyWaterHauls.PageEnabled = False
                tpDailyWaterMeter.PageEnabled = False
                tpDailyCompressor.PageEnabled = False
                tpDailyPlunger.PageEnabled = False
                tpDailyDehydrator.PageEnabled = False
                tpDailyWelltest.PageEnabled = False
                tpDailyStatus.PageEnabled = False
                tpDailyOther.PageEnabled = False
                m_dsWinPumperPal.Daily.Clear()
            End If

            'Locate where you left off when you come back to the daily tab
            Dim bSelectedPageEnabled As Boolean = False
            ' Only the first flag set, in this order, is checked; the page it names must still be
            ' enabled for the remembered selection to stand.
            If m_bIsDailyGasMeterSelected Then
                If tpDailyGasMeter.PageEnabled Then bSelectedPageEnabled = True
            ElseIf m_bIsDailyTanksSelected Then
                If tpDailyTanks.PageEnabled Then bSelectedPageEnabled = True
            ElseIf m_bIsDailyWellHeadSelected Then
                If tpDailyWellhead.PageEnabled Then bSelectedPageEnabled = True
            ElseIf m_bIsDailyRunTicketSelected Then
                If tpDailyRunTickets.PageEnabled Then bSelectedPageEnabled = True
            ElseIf m_bIsDailyWaterHaulsSelected Then
                If tpDailyWaterHauls.PageEnabled Then bSelectedPageEnabled = True
            ElseIf m_bIsDailyWaterMeterSelected Then
                If tpDailyWaterMeter.PageEnabled Then bSelectedPageEnabled = True
            ElseIf m_bIsDailyCompressorSelected Then
                If tpDailyCompressor.PageEnabled Then bSelectedPageEnabled = True
            ElseIf m_bIsDailyPlungerSelected Then
                If tpDailyPlunger.PageEnabled Then bSelectedPageEnabled = True
            ElseIf m_bIsDailyDehydratorSelected Then
                If tpDailyDehydrator.PageEnabled Then bSelectedPageEnabled = True
            ElseIf m_bIsDailyWellTestSelected Then
                If tpDailyWelltest.PageEnabled Then bSelectedPageEnabled = True
            ElseIf m_bIsDailyStatusSelected Then
                If tpDailyStatus.PageEnabled Then bSelectedPageEnabled = True
            ElseIf m_bIsDailyOtherSelected Then
                If tpDailyOther.PageEnabled Then bSelectedPageEnabled = True
            End If

            'Otherwise select the first enabled page
            If Not bSelectedPageEnabled Then
                ' All selection flags, and the same initialized and menu flags cleared on leaving
                ' the tab, are reset before one page is chosen.
                m_bIsDailyGasMeterSelected = False
                m_bIsDailyTanksSelected = False
                m_bIsDailyWellHeadSelected = False
                m_bIsDailyRunTicketSelected = False
                m_bIsDailyWaterHaulsSelected = False
                m_bIsDailyWaterMeterSelected = False
                m_bIsDailyPlungerSelected = False
                m_bIsDailyCompressorSelected = False
                m_bIsDailyDehydratorSelected = False
                m_bIsDailyStatusSelected = False
                m_bIsDailyWellTestSelected = False
                m_bIsEquipmentInitialized = False
                m_bIsCompanyInitialized = False
                m_bIsPumperInitialized = False
                m_bIsEquipmentMenuActive = False
                m_bIsDailyOtherSelected = False
                bTabChanged1stActive = True
                ' Picks the first enabled page in tab order, with indexes 0 to 11 matching the
                ' order of the pages tested. If none is enabled, no flag is set and the selected
                ' index is left as it was.
                If tpDailyGasMeter.PageEnabled Then
                    m_bIsDailyGasMeterSelected = True
                    m_tbDaily.SelectedTabPageIndex = 0
                ElseIf tpDailyTanks.PageEnabled Then
                    m_bIsDailyTanksSelected = True
                    m_tbDaily.SelectedTabPageIndex = 1
                ElseIf tpDailyWellhead.PageEnabled Then
                    m_bIsDailyWellHeadSelected = True
                    m_tbDaily.SelectedTabPageIndex = 2
                ElseIf tpDailyRunTickets.PageEnabled Then
                    m_bIsDailyRunTicketSelected = True
                    m_tbDaily.SelectedTabPageIndex = 3
                ElseIf tpDailyWaterHauls.PageEnabled Then
                    m_bIsDailyWaterHaulsSelected = True
                    m_tbDaily.SelectedTabPageIndex = 4
                ElseIf tpDailyWaterMeter.PageEnabled Then
                    m_bIsDailyWaterMeterSelected = True
                    m_tbDaily.SelectedTabPageIndex = 5
                ElseIf tpDailyCompressor.PageEnabled Then
                    m_bIsDailyCompressorSelected = True
                    m_tbDaily.SelectedTabPageIndex = 6
                ElseIf tpDailyPlunger.PageEnabled Then
                    m_bIsDailyPlungerSelected = True
                    m_tbDaily.SelectedTabPageIndex = 7
                ElseIf tpDailyDehydrator.PageEnabled Then
                    m_bIsDailyDehydratorSelected = True
                    m_tbDaily.SelectedTabPageIndex = 8
                ElseIf tpDailyWelltest.PageEnabled Then
                    m_bIsDailyWellTestSelected = True
                    m_tbDaily.SelectedTabPageIndex = 9
                ElseIf tpDailyStatus.PageEnabled Then
                    m_bIsDailyStatusSelected = True
                    m_tbDaily.SelectedTabPageIndex = 10
                ElseIf tpDailyOther.PageEnabled Then
                    m_bIsDailyOtherSelected = True
                    m_tbDaily.SelectedTabPageIndex = 11
                End If
                ' Runs the tab's selected handling for the page just chosen; it is reached even
                ' when no page was enabled.
                m_tbDaily_Selected2()
            End If
        End If

    End Sub

End Class
