' Reacts to the row selected in the daily summary grid. It works out whether the equipment setup
' in force on that row's date differs from the one last applied. When it does, it rebinds the oil
' meter controls, enables the matching daily tab pages and shows or hides grid columns, and then
' reloads whichever daily tab is selected. Date changes and the Next/Previous buttons come back in
' through prvLoadDailySummary, prvDailySummary_SelectionChanged or a move of m_bsDailySummary.
' m_dtmEquipDate and the m_bIsDaily...Selected flags are shared across these calls, and each
' ElseIf chain honours only the first flag that is set. Compressor data goes through a load,
' add-if-missing, edit and save-on-deselect cycle run by a table adapter, all gated by bDB.
Imports DevExpress.XtraEditors
Imports System.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit
Imports WinPumperPal_DataAccessPkg


Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region "Private Methods"

    ''' <summary>
    ''' Returns True when the latest equipment row on or before dtmDate has a different date than
    ''' m_dtmEquipDate, or when there is no equipment row. It returns False when the date is
    ''' unchanged or m_sPropertyNumber is Nothing. Only on a change does it rebuild bindings, tab
    ''' pages and grid columns. The selected-tab check at the end runs whenever a property is set.
    ''' </summary>
    Private Function prvIsEquipmentChanged(ByVal dtmDate As DateTime) As Boolean

        ' =======================================================
        ' 20050203 - Ignore first equipment loaded as a change.
        ' =======================================================
        bTabChanged1stActive = False

        ' ===========================================================
        ' 20050203 - If no equipment show valid flag to load screen.
        ' ===========================================================
        prvIsEquipmentChanged = False
        ' With no property number nothing is loaded, the result stays False and the tab selection
        ' is left as it is.
        If m_sPropertyNumber IsNot Nothing Then

            ' ===========================================================================
            ' 20060804 - Use prvLoadEquipmentDataCollectedLast with the current date
            ' instead of using prvLoadEquipmentDataCollected with date of closest earlier 
            ' collection.  This is to allow the daily summary app the flexibility of 
            ' tracking production data from the past (e.g. update a previous summary.)
            ' 20060815 - Use input dtmDate instead of the current date.
            ' ===========================================================================
            prvLoadEquipmentDataCollectedLast(m_sPropertyNumber, dtmDate)

            ' Reads the row just filled by prvLoadEquipmentDataCollectedLast, so this call must
            ' follow that load.
            Dim dr As DSWinPumperPal.EquipmentDataCollectedRow = prvGetCurrentEquipmentDataCollectedRow()
            If dr IsNot Nothing Then
                dtmDate3 = dr("Date")
                ' Comparing equipment dates stands in for comparing whole equipment setups. Two
                ' selected summary days that share one equipment record skip all the rebinding
                ' below.
                If dtmDate3 <> m_dtmEquipDate Then

                    prvIsEquipmentChanged = True

                    ' ===========================================
                    ' 20050119 - Move equipment date over here
                    ' 20050307 - Make equipment date global
                    ' ===========================================
                    m_dtmEquipDate = dtmDate3

                    ' ===============================================
                    ' 20050119 - Get the collected oil meter.
                    ' 20060201 - Port old OilMeterType
                    ' =============================================== 
                    m_sOilMeterType = Util.MNStr(dr("OilMeterType"))
                    ' A blank meter type is treated as LACT, so the Select Case below binds to
                    ' m_bsDailyLACT.
                    If m_sOilMeterType.Length = 0 Then m_sOilMeterType = "LACT"

                    ' ==========================================================
                    ' 20130418 - These controls are used for data-binding ,
                    ' but they are also used for when there is no equipment. In
                    ' that case data-binding has to be cleared otherwise the
                    ' OnCurrentChanged() event won't work.
                    ' ==========================================================
                    txtMeterBbls.DataBindings.Clear()
                    txtMeterReading.DataBindings.Clear()
                    lblPriorMeterReading.DataBindings.Clear()
                    txtMeterFactor.DataBindings.Clear()

                    Select Case m_sOilMeterType
                        Case "LACT"
                            grpOilMeter.Text = "&1 Lact Meter"
                            ' ==========================================================
                            ' 20130418 - Ran into a problem where the meter factor 
                            ' is not updated when the selected date is changed. This
                            ' happens because when m_bsDailyLACT.CurrentChanged() fires 
                            ' while the summary is reading the selected row, it adds a
                            ' row to this LACT table.  At the end CurrentChanged() fires
                            ' again for the date change:
                            ' 1) CurrentChanged() is stopped because m_bIsLoadingDailySummary
                            '    is true.
                            ' 2) When CurrentChanged() fires to be used for a date change,
                            '    it expects there to be a row in the LACT table with loaded
                            '    daily information. This doesn't happen the second time
                            '    around because nothing is selected in the summary DGV.
                            txtMeterBbls.DataBindings.Add( _
                                New System.Windows.Forms.Binding( _
                                "EditValue", m_bsDailyLACT, "Bbls", True, DataSourceUpdateMode.OnValidation, _
                                Nothing, "N2"))
                            txtMeterReading.DataBindings.Add( _
                            New System.Windows.Forms.Binding("EditValue", m_bsDailyLACT, "MtrReading", True))
                            lblPriorMeterReading.DataBindings.Add(New System.Windows.Forms.Binding("Text", m_bsDailyLACT, "PriorMtrReading", True, _
                            DataSourceUpdateMode.OnValidation, Nothing, "N1"))
                            txtMeterFactor.DataBindings.Add( _
                            New System.Windows.Forms.Binding("EditValue", m_bsDailyLACT, "MtrFactor", True))
                        ' Same four bindings as the LACT case, but against m_bsDailyOilMeter. Bbls
                        ' displays with format N2 (1234.5 shows as 1,234.50 in an en-US culture)
                        ' and the prior reading with N1.
                        Case "OILMTR"
                            grpOilMeter.Text = "&1 Oil Meter"
                            txtMeterBbls.DataBindings.Add( _
                                New System.Windows.Forms.Binding( _
                                "EditValue", m_bsDailyOilMeter, "Bbls", True, DataSourceUpdateMode.OnValidation, _
                                Nothing, "N2"))
                            txtMeterReading.DataBindings.Add( _
                            New System.Windows.Forms.Binding("EditValue", m_bsDailyOilMeter, "MtrReading", True))
                            lblPriorMeterReading.DataBindings.Add(New System.Windows.Forms.Binding("Text", m_bsDailyOilMeter, _
                            "PriorMtrReading", True, DataSourceUpdateMode.OnValidation, Nothing, "N1"))
                            txtMeterFactor.DataBindings.Add( _
                            New System.Windows.Forms.Binding("EditValue", m_bsDailyOilMeter, "MtrFactor", True))
                    End Select

                    ' Reached only when a newer equipment row exists, so the no-equipment state
                    ' set in the Else branch below is cleared here.
                    bNoEquipment = False
                    If dr IsNot Nothing Then
                        ' Each EquipDat flag on the equipment row enables or disables exactly one
                        ' daily tab page. These twelve pages are the ones the tab-rotation code
                        ' further down chooses from.
                        If CBool(Util.MNBln(dr("EquipDatGasMeter"))) Then
                            tpDailyGasMeter.PageEnabled = True
                        Else
                            tpDailyGasMeter.PageEnabled = False
                        End If
                        If CBool(Util.MNBln(dr("EquipDatTanks"))) Then
                            tpDailyTanks.PageEnabled = True
                        Else
                            tpDailyTanks.PageEnabled = False
                        End If
                        If CBool(Util.MNBln(dr("EquipDatWellhead"))) Then
                            tpDailyWellhead.PageEnabled = True
                        Else
                            tpDailyWellhead.PageEnabled = False
                        End If
                        If CBool(Util.MNBln(dr("EquipDatRunTickets"))) Then
                            tpDailyRunTickets.PageEnabled = True
                        Else
                            tpDailyRunTickets.PageEnabled = False
                        End If
                        If CBool(Util.MNBln(dr("EquipDatWaterHauls"))) Then
                            tpDailyWaterHauls.PageEnabled = True
                        Else
                            tpDailyWaterHauls.PageEnabled = False
                        End If
                        If CBool(Util.MNBln(dr("EquipDatWaterMeter"))) Then
                            tpDailyWaterMeter.PageEnabled = True
                        Else
                            tpDailyWaterMeter.PageEnabled = False
                        End If
                        If CBool(Util.MNBln(dr("EquipDatCompressor"))) Then
                            tpDailyCompressor.PageEnabled = True
                        Else
                            tpDailyCompressor.PageEnabled = False
                        End If
                        If CBool(Util.MNBln(dr("EquipDatPlunger"))) Then
                            tpDailyPlunger.PageEnabled = True
                        Else
                            tpDailyPlunger.PageEnabled = False
                        End If
                        If CBool(Util.MNBln(dr("EquipDatDehydrator"))) Then
                            tpDailyDehydrator.PageEnabled = True
                        Else
                            tpDailyDehydrator.PageEnabled = False
                        End If
                        If CBool(Util.MNBln(dr("EquipDatWellTest"))) Then
                            tpDailyWelltest.PageEnabled = True
                        Else
                            tpDailyWelltest.PageEnabled = False
                        End If
                        If CBool(Util.MNBln(dr("EquipDatStatus"))) Then
                            tpDailyStatus.PageEnabled = True
                        Else
                            tpDailyStatus.PageEnabled = False
                        End If
                        If CBool(Util.MNBln(dr("EquipDatOther"))) Then
                            tpDailyOther.PageEnabled = True
                        Else
                            tpDailyOther.PageEnabled = False
                        End If
                    End If

                    ' ===========================================
                    ' 20080219 - added SubPumpFrequency column
                    ' ===========================================
                    Dim lastVisible As Integer = 0
                    ' BHP and SubPumpFrequency appear only for the SUB PUMP production method with
                    ' bShowBHPForSubPump on. They are placed right after CasingPressure: with
                    ' CasingPressure at index 4 they land at 5 and 6.
                    If m_sProdMethLT = "SUB PUMP" And bShowBHPForSubPump Then
                        lastVisible = gvDaily.Columns("CasingPressure").VisibleIndex
                        gvDaily.Columns("BHP").Visible = True
                        gvDaily.Columns("SubPumpFrequency").Visible = True
                        gvDaily.Columns("BHP").VisibleIndex = lastVisible + 1
                        gvDaily.Columns("SubPumpFrequency").VisibleIndex = lastVisible + 2
                    Else
                        gvDaily.Columns("BHP").Visible = False
                        gvDaily.Columns("SubPumpFrequency").Visible = False
                    End If

                    ' ===========================================
                    ' 20130412 - Added ShowLoadWater column
                    ' ===========================================
                    If Util.MNBln(dr("ShowLoadWater")) = True Then
                        lastVisible = gvDaily.Columns("WaterProduction").VisibleIndex
                        gvDaily.Columns("LWTR").Visible = True
                        gvDaily.Columns("WaterSpecGrav").Visible = True
                        gvDaily.Columns("Chlorides").Visible = True
                        gvDaily.Columns("LWTR").VisibleIndex = lastVisible + 1
                        gvDaily.Columns("WaterSpecGrav").VisibleIndex = lastVisible + 2
                        gvDaily.Columns("Chlorides").VisibleIndex = lastVisible + 3
                    Else
                        gvDaily.Columns("LWTR").Visible = False
                        gvDaily.Columns("WaterSpecGrav").Visible = False
                        gvDaily.Columns("Chlorides").Visible = False
                    End If

                    ' m_iEquipNoTanksMax keeps the highest tank count seen so far before
                    ' m_iEquipNoTanks is reset for this equipment row.
                    If m_iEquipNoTanks > m_iEquipNoTanksMax Then _
                        m_iEquipNoTanksMax = m_iEquipNoTanks
                    m_iEquipNoTanks = 0
                    If CBool(Util.MNBln(dr("EquipDatTanks"))) Then
                        ' The equipment row's own property and date are passed, and the loop below
                        ' reads the resulting rows from m_dsWinPumperPal.EquipmentTank.
                        prvLoadEquipmentTank(dr.PropertyNumber, dr._Date)
                        Dim i As Integer = gvDaily.Columns("Comments").VisibleIndex
                        ' A tank typed <None> hides its TankGauge column. m_iEquipNoTanks ends as
                        ' the TankNo of the last non-<None> row visited, so row order decides the
                        ' count. Columns for tank numbers with no row keep their earlier
                        ' visibility.
                        For Each dr2 As DataRow In m_dsWinPumperPal.EquipmentTank.Rows
                            If dr2("Type") = "<None>" Then
                                gvDaily.Columns("TankGauge" & dr2("TankNo").ToString.Trim).Visible = False
                            Else
                                gvDaily.Columns("TankGauge" & dr2("TankNo").ToString.Trim).Visible = True
                                m_iEquipNoTanks = Util.MNInt(dr2("TankNo"))
                            End If
                        Next
                        ' Walks 12 down to 1 and drops each visible gauge at the slot just after
                        ' Comments, each one pushing the previous ones right. With Comments at 10
                        ' and tanks 1 to 3 visible, 3 goes to 11, then 2 takes 11, then 1 takes
                        ' 11, ending as 1, 2, 3 at 11, 12, 13.
                        For x As Integer = 12 To 1 Step -1
                            If gvDaily.Columns("TankGauge" & x.ToString.Trim).Visible Then
                                gvDaily.Columns("TankGauge" & x.ToString.Trim).VisibleIndex = i + 1
                            End If
                        Next
                    Else
                        ' Without tank data all twelve gauge columns are hidden, and
                        ' m_iEquipNoTanks stays 0 so the 7-to-12 group is hidden too.
                        For x As Integer = 12 To 1 Step -1
                            gvDaily.Columns("TankGauge" & x.ToString.Trim).Visible = False
                        Next
                    End If
                    ' The second tank group shows only when a tank numbered above 6 was counted.
                    ' For example TankNo 8 gives 8 > 6, so it is visible.
                    If m_iEquipNoTanks > 6 Then
                        grpTanks7Thru12.Visible = True
                    Else
                        grpTanks7Thru12.Visible = False
                    End If
                Else
                    ' Same equipment date as before: nothing is rebound and the current layout
                    ' stays.
                    prvIsEquipmentChanged = False
                End If
            Else

                ' ======================================================
                ' 20050203 - Show valid flag if no equipment.
                ' 20050307 - Set the equipment date
                ' ====================================================== 
                prvIsEquipmentChanged = True

                ' Sentinel date for no equipment, so any later equipment row with another date
                ' counts as a change. This branch does not touch the meter bindings or grid
                ' columns.
                m_dtmEquipDate = "1/1/1900"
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

            End If


            ' ================================================================
            ' 20050203 - See if currently selected tab is enabled if not 
            ' rotate thru them till one is enabled.
            ' ================================================================
            Dim bGo As Boolean = False
            ' Checks only the first selection flag that is set, in fixed tab order. bGo is True
            ' when that tab's page is still enabled after the updates above.
            If m_bIsDailyGasMeterSelected Then
                If tpDailyGasMeter.PageEnabled Then
                    bGo = True
                End If
            ElseIf m_bIsDailyTanksSelected Then
                If tpDailyTanks.PageEnabled Then
                    bGo = True
                End If
            ElseIf m_bIsDailyWellHeadSelected Then
                If tpDailyWellhead.PageEnabled Then
                    bGo = True
                End If
            ElseIf m_bIsDailyRunTicketSelected Then
                If tpDailyRunTickets.PageEnabled Then
                    bGo = True
                End If
            ElseIf m_bIsDailyWaterHaulsSelected Then
                If tpDailyWaterHauls.PageEnabled Then
                    bGo = True
                End If
            ElseIf m_bIsDailyWaterMeterSelected Then
                If tpDailyWaterMeter.PageEnabled Then
                    bGo = True
                End If
            ElseIf m_bIsDailyCompressorSelected Then
                If tpDailyCompressor.PageEnabled Then
                    bGo = True
                End If
            ElseIf m_bIsDailyPlungerSelected Then
                If tpDailyPlunger.PageEnabled Then
                    bGo = True
                End If
            ElseIf m_bIsDailyDehydratorSelected Then
                If tpDailyDehydrator.PageEnabled Then
                    bGo = True
                End If
            ElseIf m_bIsDailyWellTestSelected Then
                If tpDailyWelltest.PageEnabled Then
                    bGo = True
                End If
            ElseIf m_bIsDailyStatusSelected Then
                If tpDailyStatus.PageEnabled Then
                    bGo = True
                End If
            ElseIf m_bIsDailyOtherSelected Then
                If tpDailyOther.PageEnabled Then
                    bGo = True
                End If
            End If

            ' The selected tab is now disabled, or no tab was selected. All selection flags and
            ' the initialized/menu flags are cleared before one tab is picked.
            If Not bGo Then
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

                ' bTabChanged1stActive was cleared on entry and is raised just before
                ' SelectedTabPageIndex changes, so the switch below happens with it set.
                bTabChanged1stActive = True
                ' Picks the first enabled page in order. The index 0 to 11 assumes m_tbDaily holds
                ' the pages in this order, and if no page is enabled no flag is set and the index
                ' stays.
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
            End If
        End If

    End Function

    ''' <summary>
    ''' Only while the daily menu is active: rebuilds the summary for the new range and reapplies
    ''' the selection. m_bIsDailyChangingDate is True for the whole reload.
    ''' </summary>
    Private Sub prvBeginDate_ValueChanged()
        If m_bIsDailyMenuActive Then
            m_bIsDailyChangingDate = True

            prvLoadDailySummary()                     ' reload and add property to daily summary file
            prvDailySummary_SelectionChanged()
            m_bIsDailyChangingDate = False
        End If
    End Sub

    ''' <summary>
    ''' Identical to prvBeginDate_ValueChanged, for the end date of the range.
    ''' </summary>
    Private Sub prvEndDate_ValueChanged()
        If m_bIsDailyMenuActive Then
            m_bIsDailyChangingDate = True

            prvLoadDailySummary()                     ' reload and add property to daily summary file
            prvDailySummary_SelectionChanged()
            m_bIsDailyChangingDate = False
        End If
    End Sub

    Private Sub prvDailySummary_SelectionChanged()

        ' ==================================================================
        ' 20050201 - Set to ignore 1st equip change which changes tabs.
        ' 20050203 - Removed unneeded code moved to prvIsEquipmentChaged
        ' ================================================================== 
        d("prvDailySummary_SelectionChanged")

        ' Cleared here as well, because prvIsEquipmentChanged may raise it again when it switches
        ' tabs.
        bTabChanged1stActive = False
        Dim dr As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()
        ' With no current summary row (an empty summary) nothing is reloaded and no error check
        ' runs.
        If dr Is Nothing Then Exit Sub

        ' The Boolean result is ignored. The call is made for its side effects on bindings, tab
        ' pages, columns and the selected tab, which the tab loaders below depend on.
        prvIsEquipmentChanged(dr._Date)

        prvAutoFillNoData(dr)

        '================================================================================================
        ' 20070727 - Initialize Gas Meter to Actual Gas Production
        '================================================================================================
        If IsDBNull(dr("GasMeter1Rate")) Then
            If Not IsDBNull(dr("GasProduction")) Then
                dr("GasMeter1Rate") = dr("GasProduction")
            End If
        End If

        ' =============================================================
        ' 20041124 - Change back to original code as in prior version
        '            changing bIsEquipChanged to something. Now it
        '            doesn't double load the gas meter reports
        '            like it did before.
        ' ============================================================= 
        m_bIsDailySummarySelected = True
        If m_bIsDailyMenuActive Then
            ' Reloads only the tab whose flag is set, which may be the tab just chosen by
            ' prvIsEquipmentChanged. The Other tab loads both its daily and monthly parts.
            If m_bIsDailyGasMeterSelected Then
                prvDailyGasMeterSelected()                 ' equipment changed so we need to reload
            ElseIf m_bIsDailyTanksSelected Then
                prvDailyTanksSelected()
            ElseIf m_bIsDailyWellHeadSelected Then
                prvDailyWellheadSelected()
            ElseIf m_bIsDailyRunTicketSelected Then
                prvDailyRunTicketSelected()
            ElseIf m_bIsDailyWaterHaulsSelected Then
                prvDailyWaterHaulsSelected()
            ElseIf m_bIsDailyWaterMeterSelected Then
                prvDailyWaterMeterSelected()
            ElseIf m_bIsDailyCompressorSelected Then
                prvDailyCompressorSelected()
            ElseIf m_bIsDailyPlungerSelected Then
                prvDailyPlungerSelected()
            ElseIf m_bIsDailyDehydratorSelected Then
                prvDailyDehydratorSelected()
            ElseIf m_bIsDailyWellTestSelected Then
                prvDailyWellTestSelected()
            ElseIf m_bIsDailyStatusSelected Then
                prvDailyStatusSelected()
            ElseIf m_bIsDailyOtherSelected Then
                prvDailyOtherDailySelected()
                prvDailyOtherMonthlySelected()
            End If

        End If

        ' Runs after the tab reload so it sees the data just loaded for the new row.
        prvCheckForErrorAndShowMessage()

        ' bProd is refreshed only when the wellhead tab is the one selected.
        If m_bIsDailyWellHeadSelected Then
            bProd = IsProd()
        End If
        m_bIsDailySummarySelected = False


    End Sub

    ''' <summary>
    ''' Validates the current day before leaving it, then moves m_bsDailySummary back one position
    ''' with MovePrevious. At the first row the position does not change.
    ''' </summary>
    Private Sub prvBtnNext_Click()

        ' ================================================================================
        ' 20050412 - When the show validation check is checked continue only if answer 
        ' is YES.
        ' ================================================================================
        If m_bIsDailyMenuActive Then
            d("prvCalcAndValidate - prvBtnNext")
            ' And, not AndAlso, so prvCalcAndValidate always runs even when bShowValidationMsg is
            ' off. The prompt appears only when validation fails and the option is on.
            If Not prvCalcAndValidate(sMsg, False, Nothing, DateTime.MinValue, False) And bShowValidationMsg Then
                ' Button2 (No) is the default. Pressing Enter moves on despite the failure, while
                ' Yes keeps the user on the current day.
                r = Msg2.YesNoErrMsg("Daily could not be validated" & vbCrLf + sMsg & vbCrLf & "Want to correct?", CStr(0), MessageBoxDefaultButton.Button2)
                If r = System.Windows.Forms.DialogResult.Yes Then Exit Sub
            End If
            m_bsDailySummary.MovePrevious()
            ' Called after the move so the start control is set for the newly current day.
            prvSetStartControlForDailyTab()
        End If

    End Sub
    ''' <summary>
    ''' Calls DataRow.CancelEdit on each row, discarding proposed values from any BeginEdit still
    ''' open. An empty table does nothing.
    ''' </summary>
    Private Sub prvCancelEdit(ByVal Table As DataTable)
        For i As Integer = 0 To Table.Rows.Count - 1
            Table.Rows(i).CancelEdit()
        Next
    End Sub


    ''' <summary>
    ''' Mirror of prvBtnNext_Click, except it moves forward with MoveNext. At the last row the
    ''' position stays.
    ''' </summary>
    Private Sub prvBtnPrevious_Click()

        ' ================================================================================
        ' 20050412 - When the show validation check is checked continue only if answer 
        ' is YES.
        ' ================================================================================
        If m_bIsDailyMenuActive Then
            d("prvCalcAndValidate - prvBtnPrevious_Click")
            If Not prvCalcAndValidate(sMsg, False, Nothing, DateTime.MinValue, False) And bShowValidationMsg Then
                r = Msg2.YesNoErrMsg("Daily could not be validated" & vbCrLf + sMsg & vbCrLf & "Want to correct?", CStr(0), MessageBoxDefaultButton.Button2)
                If r = System.Windows.Forms.DialogResult.Yes Then Exit Sub
            End If
            m_bsDailySummary.MoveNext()
            prvSetStartControlForDailyTab()
        End If

    End Sub


    Private Sub prvClearDaily()

        ' m_bClearDailySummary is True only while these daily tables are being emptied.
        m_bClearDailySummary = True
        m_dsWinPumperPal.Daily.Clear()
        m_dsWinPumperPal.DailyCompressor.Clear()
        m_dsWinPumperPal.DailyDehydrator.Clear()
        m_dsWinPumperPal.DailyOtherDaily.Clear()
        m_dsWinPumperPal.DailyOtherMonthly.Clear()
        m_dsWinPumperPal.DailyPlunger.Clear()
        m_dsWinPumperPal.DailyStatus.Clear()
        m_dsWinPumperPal.DailyRunTicket.Clear()
        m_dsWinPumperPal.DailyWaterHauls.Clear()
        m_dsWinPumperPal.DailyWaterMeter.Clear()
        m_dsWinPumperPal.DailyLACT.Clear()
        m_dsWinPumperPal.DailyWellTest.Clear()
        m_bClearDailySummary = False

    End Sub

#Region "Daily Compressor"

    ''' <summary>
    ''' When bDB is off nothing happens and the table keeps whatever rows it held before.
    ''' </summary>
    Private Sub prvLoadDailyCompressor(ByVal sPropertyNumber As String, ByVal dtmDate As DateTime)

        If bDB Then
            Dim da As New DSWinPumperPalTableAdapters.DailyCompressorTableAdapter
            da.Connection.ConnectionString = sConnString

            ' Clearing explicitly keeps only the rows for this property and date, whatever the
            ' adapter's ClearBeforeFill setting.
            m_dsWinPumperPal.DailyCompressor.Clear()
            da.FillByID(m_dsWinPumperPal.DailyCompressor, sPropertyNumber, dtmDate)

        End If

    End Sub

    Private Sub prvSaveDailyCompressor()

        If bDB Then
            Dim da As New DSWinPumperPalTableAdapters.DailyCompressorTableAdapter
            da.Connection.ConnectionString = sConnString
            ' Commits pending edits from the bound controls to the row first, so the Comments
            ' merge and Update see them.
            m_bsDailyCompressor.EndEdit()

            ' Only the first row gets the downtime reasons folded into Comments. A zero count or
            ' a deleted first row skips the merge, but Update still runs.
            If m_dsWinPumperPal.DailyCompressor.Rows.Count > 0 AndAlso m_dsWinPumperPal.DailyCompressor.Rows(0).RowState <> DataRowState.Deleted Then
                ' Passes the current Comments plus the mechanical and conditional downtime reasons
                ' to prvAddOtherCommentInfo, and stores the result back into Comments.
                m_dsWinPumperPal.DailyCompressor.Rows(0)("Comments") = _
                prvAddOtherCommentInfo(Util.MNStr(m_dsWinPumperPal.DailyCompressor.Rows(0)("Comments")), _
                Util.MNStr(m_dsWinPumperPal.DailyCompressor.Rows(0)("MechDowntimeReason")), _
                Util.MNStr(m_dsWinPumperPal.DailyCompressor.Rows(0)("CondDowntimeReason")))
            End If

            ' Update sends each row according to its RowState: added rows are inserted, modified
            ' rows updated and deleted rows deleted.
            da.Update(m_dsWinPumperPal.DailyCompressor)
        End If

    End Sub

    Private Sub prvDeleteDailyCompressor()

        Dim dr As DSWinPumperPal.DailyCompressorRow = prvGetCurrentDailyCompressorRow()
        If dr IsNot Nothing Then
            ' Delete marks the row for deletion, and the save that follows sends that deletion to
            ' the database through Update.
            dr.Delete()
            prvSaveDailyCompressor()
        End If

    End Sub

    Private Function prvGetCurrentDailyCompressorRow() As DSWinPumperPal.DailyCompressorRow

        Dim drv As DataRowView
        Dim dr As DSWinPumperPal.DailyCompressorRow = Nothing

        Try
            ' When there is no current item drv is Nothing and reading drv.Row throws. That
            ' exception, like any other here, is caught and turned into a Nothing result.
            drv = m_bsDailyCompressor.Current
            dr = drv.Row
        Catch ex As Exception
            dr = Nothing
        End Try

        Return (dr)

    End Function

    Private Sub prvAddDailyCompressor(ByVal sPropertyNumber As String, ByVal dtmDate As DateTime)

        If bDB Then
            Dim da As New DSWinPumperPalTableAdapters.DailyCompressorTableAdapter
            da.Connection.ConnectionString = sConnString
            ' The new row carries only property number and date. Every other column keeps its
            ' table default until the user edits it.
            Dim drCompressor As DSWinPumperPal.DailyCompressorRow = m_dsWinPumperPal.DailyCompressor.NewDailyCompressorRow

            drCompressor.PropertyNumber = sPropertyNumber
            drCompressor._Date = dtmDate
            m_dsWinPumperPal.DailyCompressor.AddDailyCompressorRow(drCompressor)
            Me.m_bsDailyCompressor.EndEdit()
            ' Saved at once, so the database row exists before the user starts editing.
            da.Update(m_dsWinPumperPal.DailyCompressor)
        End If

    End Sub

    Private Sub prvDailyCompressorSelected()

        ' Uses m_sPropertyNumber and m_dtmDate, not the summary row passed around elsewhere, so
        ' these must already point at the selected day.
        prvLoadDailyCompressor(m_sPropertyNumber, m_dtmDate)
        ' If no compressor row exists for that day, a blank one is inserted and saved, so the tab
        ' has a row to bind to when bDB is on.
        If m_dsWinPumperPal.DailyCompressor.Count = 0 Then
            prvAddDailyCompressor(m_sPropertyNumber, m_dtmDate)
        End If
        prvLoadDailyEquipCompressor()
        prvEnableDailyCompressorControls()
        ' The flag is set last, after the data and controls are ready.
        m_bIsDailyCompressorSelected = True

    End Sub

    Private Sub prvDailyCompressorDeselected()

        ' The flag is cleared before the save, then pending compressor edits are written back.
        m_bIsDailyCompressorSelected = False
        prvSaveDailyCompressor()

    End Sub

    Private Sub prvLoadDailyEquipCompressor()

        ' Delegates to prvLoadEquipmentCompressorLast, which loads the compressor equipment used
        ' alongside the daily row.
        prvLoadEquipmentCompressorLast()

    End Sub

#End Region

#End Region

End Class
