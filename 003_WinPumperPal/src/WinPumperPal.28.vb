' Event handlers and helpers for the equipment and daily entry tabs of the main form. They check
' typed values against fixed ranges, derive the orifice beta ratio, compressor fuel use and
' pressure readings from chart roots, and save or reload data when a tab loses focus. Range
' problems are reported through the shared m_dxErrorProvider, which each check clears for its
' control before testing again; only some checks set e.Cancel to hold focus. Leaving an equipment
' tab either saves directly or, when modMain.bEquipSaveDatePrompt is on, first asks for the
' equipment date and whether to overwrite a record already held for that lease and date.
' Compressor fuel draws on the row loaded by prvLoadEquipmentCompressorLast and on the gas meter
' BTU factor, so values entered on the equipment tabs feed the daily compressor figures.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports WinPumperPal.SqlCEDatabaseCreatorPkg
Imports WinPumperPal_DataAccessPkg
Imports DevComponents.DotNetBar
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTab
Imports DevExpress.XtraTab.ViewInfo

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Specific gravity must lie within 0.4 to 1 inclusive. A value of 0.35 sets the error and
    ''' cancels, which keeps focus here, while 0.65 passes. A blank or non-numeric value leaves the
    ''' error cleared and lets focus move on, so the field may be left empty.
    ''' </summary>
    Private Sub txtEquipGasMeterSpecificGravity_Validating(sender As Object, e As CancelEventArgs) Handles txtEquipGasMeterSpecificGravity.Validating
        Dim tedit As DevExpress.XtraEditors.TextEdit
        tedit = sender
        ' Clearing first means a corrected value drops the old message.
        m_dxErrorProvider.SetError(tedit, "")
        If IsNumeric(tedit.EditValue) Then
            If tedit.EditValue < 0.4 Or tedit.EditValue > 1 Then
                m_dxErrorProvider.SetError(tedit, "Specific gravity must be between .4 and 1")
                e.Cancel = True
            Else
                'fine
            End If
        Else

        End If

    End Sub

    ''' <summary>
    ''' Plate size changes the beta ratio, so the ratio is recomputed as soon as focus leaves the
    ''' box.
    ''' </summary>
    Private Sub txtEquipGasMeterPlateSize_Leave(sender As Object, e As EventArgs) Handles txtEquipGasMeterPlateSize.Leave
        prvCalcBetaRatio()
    End Sub

    ''' <summary>
    ''' One handler serves four tab pages, but it branches on m_tbEquipment's selected index,
    ''' covering indexes 0 to 9. Tabs 0 to 2 share the data-collected binding source and are saved
    ''' together, while tabs 3 to 9 each call their own deselect routine. The two outer branches
    ''' differ only in how tabs 0 to 2 are saved.
    ''' </summary>
    Private Sub tpEquip_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tpEquipDataCollected.Validating, tpEquipGasMeter.Validating, tpEquipTanks.Validating, tpEquipOther.Validating

        If modMain.bEquipSaveDatePrompt Then
            ' All work is skipped when the equipment menu is not the active one.
            If m_bIsEquipmentMenuActive = False Then Exit Sub
            Select Case m_tbEquipment.SelectedTabPageIndex
                Case 0, 1, 2
                    ' Saving is considered only when a data-collected row exists and
                    ' prvCheckForChangesEquipment reports edits.
                    If m_bsEquipmentDataCollected.Count > 0 And prvCheckForChangesEquipment() = True Then

                        If m_tbEquipment.SelectedTabPageIndex = 0 Then


                            ' Only the data-collected tab runs field validation here. On failure,
                            ' cancelling keeps the user on the page and focus goes to its panel.
                            If ValidateEquipDataCollected() = False Then
                                e.Cancel = True
                                pnlEquipDataCollected.Focus()
                                Exit Sub
                            End If
                        End If

                        Dim dtmDateSave As Date
                        Dim dtmDateEquip As Date

                        ' This is the selected record's current date, kept so that a date change
                        ' can be told apart from a resave under the same date.
                        dtmDateEquip = prvGetSelectedEquipmentDateValue()
                        Dim dfrmDate As dfrmEquipmentDate2
                        dfrmDate = New dfrmEquipmentDate2
                        ' The dialog starts at modMain.dtmNow, not at the record's own date.
                        dfrmDate.EquipmentDate = modMain.dtmNow
                        Dim sSelectedEquipLease As String
                        sSelectedEquipLease = prvGetSelectedLeaseValue()
                        ' A save needs both OK and a selected lease. Otherwise the Else disposes
                        ' the dialog and control falls through to clear the tab flag without
                        ' saving.
                        If dfrmDate.ShowDialog = System.Windows.Forms.DialogResult.OK And sSelectedEquipLease IsNot Nothing Then

                            dtmDateSave = dfrmDate.EquipmentDate
                            dfrmDate.Dispose()
                            ' The time of day is dropped, so records are keyed by calendar day. A
                            ' day later than modMain.dtmNow is refused, and the handler returns
                            ' without saving or clearing the tab flag.
                            Dim dtmEquipmentDate As Date = dtmDateSave.Date
                            If dtmEquipmentDate > modMain.dtmNow Then
                                Msg2.ErrMsg("Equipment Date can not be greater than the current date", "")
                                Exit Sub
                            End If
                            Dim rowWater As DSWinPumperPal.EquipmentDataCollectedRow
                            Dim rowGasMeter As DSWinPumperPal.EquipmentGasMeterRow
                            Dim rowTank As DSWinPumperPal.EquipmentTankDataTable
                            rowWater = Nothing
                            rowGasMeter = Nothing
                            rowTank = Nothing

                            ' prvChangeEquipDate gets the new date and the three row variables,
                            ' all Nothing at this point, before they are passed on to
                            ' prvSaveEquipmentTables2.
                            prvChangeEquipDate(dtmEquipmentDate, rowWater, rowGasMeter, rowTank)
                            ' A new date may collide with a record already held for the lease on
                            ' that day, so EquipmentDataCollected is checked first. Keeping the
                            ' same date skips that check.
                            If dtmEquipmentDate <> dtmDateEquip Then

                                If prvCheckExisting("EquipmentDataCollected", sSelectedEquipLease, dtmEquipmentDate, modMain.sConnString) = False Then
                                    prvSaveEquipmentTables2(False, rowWater, rowGasMeter, rowTank)
                                Else
                                    ' Overwrite defaults to No (Button2). Pressing Enter therefore
                                    ' keeps the existing record, and the handler returns without
                                    ' saving.
                                    modMain.r = Msg2.YesNoQuestionMsg("Equipment already exists on '" & Util.Sd(dtmEquipmentDate) & "'. Do you want to overwrite?",
                                                                      modMain.sApp, MessageBoxDefaultButton.Button2)
                                    If modMain.r = System.Windows.Forms.DialogResult.Yes Then
                                        prvSaveEquipmentTables2(False, rowWater, rowGasMeter, rowTank)
                                    Else
                                        Exit Sub
                                    End If
                                End If

                            Else
                                ' Saving under the unchanged date returns at once, so the tab's
                                ' selected flag below is left as it was.
                                prvSaveEquipmentTables2(False, rowWater, rowGasMeter, rowTank)
                                Exit Sub
                            End If

                        Else
                            dfrmDate.Dispose()
                        End If
                    End If
                    ' The flag for the tab being left is cleared here. This runs after a save to a
                    ' new date, a cancelled dialog, or when there were no changes.
                    Select Case m_tbEquipment.SelectedTabPageIndex
                        Case 0
                            m_bIsEquipmentDataCollectedSelected = False
                        Case 1
                            m_bIsEquipmentGasMeterSelected = False
                        Case 2
                            m_bIsEquipmentTanksSelected = False
                    End Select
                Case 3
                    prvEquipmentPumpingUnitDeselected()
                Case 4
                    prvEquipmentPlungerDeselected()
                Case 5
                    prvEquipmentCompressorDeselected()
                Case 6
                    prvEquipmentSubPumpDeselected()
                Case 7
                    prvEquipmentWellDeselected()
                Case 8
                    prvEquipmentNotesDeselected()
                Case 9
                    prvEquipmentOtherDeselected()
            End Select

        Else

            If m_bIsEquipmentMenuActive = False Then Exit Sub
            Select Case m_tbEquipment.SelectedTabPageIndex
                Case 0, 1, 2
                    ' Without the date prompt, changes are saved in place by
                    ' prvSaveEquipmentTables(True), after the same data-collected validation.
                    If m_bsEquipmentDataCollected.Count > 0 And prvCheckForChangesEquipment() = True Then

                        If m_tbEquipment.SelectedTabPageIndex = 0 Then


                            If ValidateEquipDataCollected() = False Then
                                e.Cancel = True
                                pnlEquipDataCollected.Focus()
                                Exit Sub
                            End If
                        End If

                        prvSaveEquipmentTables(True)
                    End If
                    Select Case m_tbEquipment.SelectedTabPageIndex
                        Case 0
                            m_bIsEquipmentDataCollectedSelected = False
                        Case 1
                            m_bIsEquipmentGasMeterSelected = False
                        Case 2
                            m_bIsEquipmentTanksSelected = False
                    End Select
                Case 3
                    prvEquipmentPumpingUnitDeselected()
                Case 4
                    prvEquipmentPlungerDeselected()
                Case 5
                    prvEquipmentCompressorDeselected()
                Case 6
                    prvEquipmentSubPumpDeselected()
                Case 7
                    prvEquipmentWellDeselected()
                Case 8
                    prvEquipmentNotesDeselected()
                Case 9
                    prvEquipmentOtherDeselected()
            End Select

        End If


    End Sub

    ''' <summary>
    ''' The beta ratio is plate size divided by tube diameter, shown to four decimals. Plate 1.0 and
    ''' tube 2.067 give 0.4838, which is inside 0.2 to 0.7. Plate 1.5 and tube 2 give 0.7500, which
    ''' gets a warning icon, but the warning never blocks entry. If either size is zero, negative or
    ''' unreadable, both the ratio and its warning are cleared.
    ''' </summary>
    Private Sub prvCalcBetaRatio()
        Dim dBeta As Double
        Dim dPlateSize As Double = Util.cDbl2(txtEquipGasMeterPlateSize.Text)
        Dim dTubeDia As Double = Util.cDbl2(txtEquipGasMeterTubeDia.Text)
        If dTubeDia > 0 And dPlateSize > 0 Then

            dBeta = dPlateSize / dTubeDia
            txtBetaRatio.Text = dBeta.ToString("N4")

            If dBeta < 0.2 Or dBeta > 0.7 Then

                m_dxErrorProvider.SetError(txtBetaRatio, "Beta Ratio should be between .2 and .7, contact your gas measurement specialist", DevExpress.XtraEditors.DXErrorProvider.ErrorType.Warning)


            Else


                m_dxErrorProvider.SetError(txtBetaRatio, "")

            End If

        Else
            m_dxErrorProvider.SetError(txtBetaRatio, "")
            txtBetaRatio.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Index 1 is the gas meter page. Recomputing on arrival keeps the ratio in step with the sizes
    ''' shown for the current record.
    ''' </summary>
    Private Sub m_tbEquipment_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles m_tbEquipment.SelectedPageChanged
        Select Case m_tbEquipment.SelectedTabPageIndex
            Case 1 'Gas Meter
                prvCalcBetaRatio()
        End Select

    End Sub

    ''' <summary>
    ''' The allowed range depends on the chosen fuel basis: MMBTU/BHP-HR takes 0.006 to 0.010 and
    ''' MCFD takes 1 to 3000, both inclusive. An out-of-range value cancels and holds focus. A blank
    ''' or non-numeric value only flags the field as required and still lets focus leave. Any other
    ''' basis, including none, skips the check.
    ''' </summary>
    Private Sub txtEquipCompressorDriverFuelRate_Validating(sender As Object, e As CancelEventArgs) Handles txtEquipCompressorDriverFuelRate.Validating
        Dim tedit As DevExpress.XtraEditors.TextEdit
        tedit = sender
        m_dxErrorProvider.SetError(tedit, "")
        Dim sFuelBasis As String = cboEquipCompressorFuelBasis.Text

        Select Case sFuelBasis

            Case "MMBTU/BHP-HR"
                If IsNumeric(tedit.EditValue) Then
                    If tedit.EditValue < 0.006 Or tedit.EditValue > 0.01 Then
                        m_dxErrorProvider.SetError(tedit, "Fuel Rate must be between .006 and .010")
                        e.Cancel = True
                    Else
                        'fine
                    End If
                Else
                    m_dxErrorProvider.SetError(tedit, "Fuel Rate is required")
                End If
            Case "MCFD"

                If IsNumeric(tedit.EditValue) Then
                    If tedit.EditValue < 1 Or tedit.EditValue > 3000 Then
                        m_dxErrorProvider.SetError(tedit, "Fuel Rate must be between 1 and 3000")
                        e.Cancel = True
                    Else
                        'fine
                    End If
                Else
                    m_dxErrorProvider.SetError(tedit, "Fuel Rate is required")
                End If
            Case Else

        End Select

    End Sub
    ''' <summary>
    ''' Changing the compressor type resets which compressor controls are enabled.
    ''' </summary>
    Private Sub txtCompressorType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtCompressorType.SelectedIndexChanged
        prvEnableEquipCompressorControls()
    End Sub

    ''' <summary>
    ''' The pumping unit fuel rate follows the same ranges and rules as the compressor fuel rate,
    ''' keyed on the pumping unit's fuel basis combo.
    ''' </summary>
    Private Sub txtPumpingUnitDriverFuelRate_Validating(sender As Object, e As CancelEventArgs) Handles txtPumpingUnitDriverFuelRate.Validating
        Dim tedit As DevExpress.XtraEditors.TextEdit
        tedit = sender
        m_dxErrorProvider.SetError(tedit, "")
        Dim sFuelBasis As String = cboEquipPumpingUnitFuelBasis.Text


        Select Case sFuelBasis

            Case "MMBTU/BHP-HR"
                If IsNumeric(tedit.EditValue) Then
                    If tedit.EditValue < 0.006 Or tedit.EditValue > 0.01 Then
                        m_dxErrorProvider.SetError(tedit, "Fuel Rate must be between .006 and .010")
                        e.Cancel = True
                    Else
                        'fine
                    End If
                Else
                    m_dxErrorProvider.SetError(tedit, "Fuel Rate is required")
                End If
            Case "MCFD"

                If IsNumeric(tedit.EditValue) Then
                    If tedit.EditValue < 1 Or tedit.EditValue > 3000 Then
                        m_dxErrorProvider.SetError(tedit, "Fuel Rate must be between 1 and 3000")
                        e.Cancel = True
                    Else
                        'fine
                    End If
                Else
                    m_dxErrorProvider.SetError(tedit, "Fuel Rate is required")
                End If
            Case Else

        End Select
    End Sub



    ''' <summary>
    ''' The date dialog opens on m_dtmDate. On OK, the date goes into the shared modMain.dtmDate1
    ''' and is recorded as an engine oil change for m_sPropertyNumber, then the compressor daily
    ''' data is reloaded to show it. Errors from either call are shown, and the dialog is still
    ''' disposed.
    ''' </summary>
    Private Sub btnCompEngineOilChange_Click(sender As Object, e As EventArgs) Handles btnCompEngineOilChange.Click
        Dim dfrmEng As dfrmGetDate
        dfrmEng = New dfrmGetDate
        dfrmEng.Title = "Engine Oil Change"
        dfrmEng.Prompt = "Enter date for oil change :"
        dfrmEng.Date = m_dtmDate
        modMain.r = dfrmEng.ShowDialog
        If modMain.r = Windows.Forms.DialogResult.OK Then
            Try

                modMain.dtmDate1 = dfrmEng.Date
                prvCompEngineOilChangeAdd(m_sPropertyNumber, modMain.dtmDate1)
                prvLoadDailyEquipCompressor()

            Catch ex As Exception
                Msg2.ErrMsg(ex.Message, "")
            End Try
        End If
        dfrmEng.Dispose()
    End Sub


    ''' <summary>
    ''' This follows the engine oil change flow but records a compressor oil change.
    ''' </summary>
    Private Sub btnCompOilChange_Click(sender As Object, e As EventArgs) Handles btnCompOilChange.Click
        Dim dfrmEng As dfrmGetDate
        dfrmEng = New dfrmGetDate
        dfrmEng.Title = "Compressor Oil Change"
        dfrmEng.Prompt = "Enter date for oil change :"
        dfrmEng.Date = m_dtmDate
        modMain.r = dfrmEng.ShowDialog
        If modMain.r = Windows.Forms.DialogResult.OK Then
            Try

                modMain.dtmDate1 = dfrmEng.Date
                prvCompOilChangeAdd(m_sPropertyNumber, modMain.dtmDate1)
                prvLoadDailyEquipCompressor()

            Catch ex As Exception
                Msg2.ErrMsg(ex.Message, "")
            End Try
        End If
        dfrmEng.Dispose()
    End Sub

    Private Sub chkEquipCompressorFuelMetered_CheckedChanged(sender As Object, e As EventArgs) Handles chkEquipCompressorFuelMetered.CheckedChanged

        prvEnableEquipCompressorDriverControlsFuelMetered()

    End Sub

    ''' <summary>
    ''' Metered fuel needs no rate, so the rate and basis are emptied to DBNull, grayed and
    ''' disabled. When fuel is not metered, both are enabled and highlighted yellow as required, and
    ''' an empty basis defaults to MMBTU/BHP-HR.
    ''' </summary>
    Private Sub prvEnableEquipCompressorDriverControlsFuelMetered()

        If chkEquipCompressorFuelMetered.Checked Then
            txtEquipCompressorDriverFuelRate.BackColor = SystemColors.Control
            cboEquipCompressorFuelBasis.BackColor = System.Drawing.SystemColors.Control
            txtEquipCompressorDriverHP.BackColor = System.Drawing.SystemColors.Window
            cboEquipCompressorFuelBasis.EditValue = DBNull.Value
            txtEquipCompressorDriverFuelRate.EditValue = DBNull.Value
            txtEquipCompressorDriverFuelRate.Enabled = False
            cboEquipCompressorFuelBasis.Enabled = False

        Else
            txtEquipCompressorDriverFuelRate.Enabled = True
            cboEquipCompressorFuelBasis.Enabled = True
            If Util.IsNothing2(cboEquipCompressorFuelBasis.EditValue) Then
                cboEquipCompressorFuelBasis.EditValue = "MMBTU/BHP-HR"
            End If

            txtEquipCompressorDriverFuelRate.BackColor = System.Drawing.Color.Yellow
            cboEquipCompressorFuelBasis.BackColor = System.Drawing.Color.Yellow

            ' Only the MMBTU/BHP-HR basis uses driver horsepower, so horsepower is highlighted
            ' only then. An empty rate gets .008, which lies inside the 0.006 to 0.010 range
            ' checked on validation. With MCFD, horsepower stays unhighlighted.
            If cboEquipCompressorFuelBasis.EditValue = "MMBTU/BHP-HR" Then
                txtEquipCompressorDriverHP.BackColor = System.Drawing.Color.Yellow
                If Util.IsNothing2(txtEquipCompressorDriverFuelRate.EditValue) Then
                    txtEquipCompressorDriverFuelRate.Text = ".008"
                End If
            Else
                txtEquipCompressorDriverHP.BackColor = System.Drawing.SystemColors.Window
            End If
        End If
    End Sub

    ''' <summary>
    ''' The two downtime boxes and both reason combos share this handler, so any edit rechecks
    ''' downtime and recomputes fuel. e.Cancel is never set, so problems are shown but focus always
    ''' moves on.
    ''' </summary>
    Private Sub CompValidation_Validating(sender As Object, e As CancelEventArgs) Handles txtCondDowntime.Validating, txtMechDowntime.Validating, cboCompressorMechReasonDowntimeCode.Validating, cboCompressorCondReasonDowntimeCode.Validating
        prvCompValidateDowntimeAndCalcFuel()
    End Sub

    ''' <summary>
    ''' Checks the day's mechanical and conditional downtime, then sets txtCompFuel from the
    ''' compressor equipment data and the gas meter BTU factor. Problems raise error icons or
    ''' message boxes, and any exception is caught and shown.
    ''' </summary>
    Private Function prvCompValidateDowntimeAndCalcFuel() As Boolean

        Try
            '"mech downtime and cond downtime "
            Dim bError As Boolean = False
            m_dxErrorProvider.SetError(txtMechDowntime, "")
            m_dxErrorProvider.SetError(txtCondDowntime, "")
            m_dxErrorProvider.SetError(cboCompressorMechReasonDowntimeCode, "")
            m_dxErrorProvider.SetError(cboCompressorCondReasonDowntimeCode, "")
            cboCompressorMechReasonDowntimeCode.BackColor = SystemColors.Window
            cboCompressorCondReasonDowntimeCode.BackColor = SystemColors.Window


            Dim dMechDowntime As Double = Util.MNDbl(txtMechDowntime.EditValue)
            Dim dCondDowntime As Double = Util.MNDbl(txtCondDowntime.EditValue)
            Dim dTotalDowntime As Double = dMechDowntime + dCondDowntime

            ' Each downtime must be 0 to 24 hours. A positive downtime without a reason code gets
            ' an error icon and a yellow combo but does not set bError, so fuel is still
            ' calculated.
            If dMechDowntime < 0 Or dMechDowntime > 24 Then
                m_dxErrorProvider.SetError(txtMechDowntime, "Mech Downtime must be between 0 and 24")
                bError = True
            Else
                If dMechDowntime > 0 Then

                    If Util.IsNothing3(cboCompressorMechReasonDowntimeCode.Text) Then

                        m_dxErrorProvider.SetError(cboCompressorMechReasonDowntimeCode, "Mech Downtime Reason is required")
                        cboCompressorMechReasonDowntimeCode.BackColor = Color.Yellow
                    End If
                End If
            End If

            If dCondDowntime < 0 Or dCondDowntime > 24 Then
                m_dxErrorProvider.SetError(txtCondDowntime, "Cond Downtime must be between 0 and 24")
                bError = True
            Else
                If dCondDowntime > 0 Then
                    If Util.IsNothing3(cboCompressorCondReasonDowntimeCode.Text) Then
                        m_dxErrorProvider.SetError(cboCompressorCondReasonDowntimeCode, "Cond Downtime Reason is required")
                        cboCompressorCondReasonDowntimeCode.BackColor = Color.Yellow
                    End If
                End If
            End If

            ' Each value can be in range while their sum is not: 15 plus 12 hours is 27. This case
            ' also pops a message box on top of the icons.
            If dTotalDowntime > 24 Then
                modMain.sMsg = "Total of Mech Downtime and Cond Downtime can not exceed 24 hours"
                Msg2.ErrMsg(modMain.sMsg, "")
                m_dxErrorProvider.SetError(txtMechDowntime, modMain.sMsg)
                m_dxErrorProvider.SetError(txtCondDowntime, modMain.sMsg)
                bError = True
            End If

            'fuel used
            'if ELECTRIC (compressor driver type)....nothing,not required
            'if gas (compressor driver type):

            Dim bFuelMetered As Boolean
            Dim dFuelRate, dDriverHorsPower, dBtuPerCuFt As Double
            Dim sFuelBasis As String
            Dim sDriverType As String
            ' The compressor equipment data is reloaded on every call. With no rows, or with no
            ' driver type, there is nothing to base fuel on, so the field is emptied.
            prvLoadEquipmentCompressorLast()
            If m_bsEquipmentCompressor.Count > 0 Then
                'good,
            Else
                txtCompFuel.EditValue = DBNull.Value
                Exit Function
            End If

            sDriverType = Util.MNStr(m_bsEquipmentCompressor.Current("CompressorDriverType"))

            If Util.IsNothing3(sDriverType) Then
                Msg2.ErrMsg("Compressor driver information is required on the equipment compressor tab to calculate the fuel", "")
                txtCompFuel.EditValue = DBNull.Value
                Exit Function
                'required to do this on the equipment tab
            End If
            bFuelMetered = Util.MNBln(m_bsEquipmentCompressor.Current("CompressorFuelMetered"))
            sFuelBasis = Util.MNStr(m_bsEquipmentCompressor.Current("CompressorFuelBasis"))
            dFuelRate = Util.MNDbl(m_bsEquipmentCompressor.Current("CompressorFuelRate"))
            dDriverHorsPower = Util.MNDbl(m_bsEquipmentCompressor.Current("CompressorDriverHorsePower"))
            ' If the gas meter binding source has no current row, this lookup throws and the Catch
            ' reports it. A zero BTU factor becomes 1, so the MMBTU formula never divides by zero.
            dBtuPerCuFt = Util.MNDbl(m_bsEquipmentGasMeter.Current("BTUFactor"))
            If dBtuPerCuFt = 0 Then
                dBtuPerCuFt = 1
            End If
            ' When fuel is metered, txtCompFuel is left untouched rather than derived.
            If bFuelMetered Then

            ElseIf bError Then
                ' Downtime out of range leaves no running hours to work fuel from.
                txtCompFuel.EditValue = DBNull.Value
            Else
                ' An ELECTRIC driver empties the fuel field, and so does any driver type other
                ' than ELECTRIC or GAS.
                Select Case sDriverType
                    Case "ELECTRIC"
                        txtCompFuel.EditValue = DBNull.Value
                    Case "GAS"
                        ' A GAS driver with a basis other than these two leaves txtCompFuel as it
                        ' was.
                        Select Case sFuelBasis
                            Case "MMBTU/BHP-HR"
                                If dDriverHorsPower = 0 Then
                                    Msg2.ErrMsg("Compressor Hp is required to calculate fuel when Fuel Basis is 'MMBTU/BHP-HR'", "")
                                    txtCompFuel.EditValue = DBNull.Value
                                    Exit Function
                                End If
                                If dFuelRate = 0 Then
                                    Msg2.ErrMsg("Compressor Fuel Rate is required to calculate fuel when Fuel Basis is 'MMBTU/BHP-HR'", "")
                                    txtCompFuel.EditValue = DBNull.Value
                                    Exit Function

                                End If

                                ' Fuel is rate times horsepower times running hours, divided by
                                ' the BTU factor. Rate 0.008, 100 hp, 4 hours down and factor 1.0
                                ' give 0.008 × 100 × 20 / 1 = 16; a factor of 1.05 gives about
                                ' 15.24.
                                txtCompFuel.EditValue = (dFuelRate * dDriverHorsPower * (24 - dTotalDowntime)) / dBtuPerCuFt
                            Case "MCFD"
                                If dFuelRate = 0 Then
                                    Msg2.ErrMsg("Compressor Fuel Rate is required to calculate fuel when Fuel Basis is 'MCFD'", "")
                                    txtCompFuel.EditValue = DBNull.Value
                                    Exit Function

                                End If

                                ' An MCFD rate is a full-day figure scaled by the share of the day
                                ' spent running. For example, 120 MCFD with 6 hours down gives 120
                                ' × 18 / 24 = 90.
                                txtCompFuel.EditValue = (dFuelRate * ((24 - dTotalDowntime) / 24))
                        End Select
                    Case Else

                        txtCompFuel.EditValue = DBNull.Value


                End Select

            End If

        Catch ex As Exception
            Msg2.ErrMsg(ex.Message, "")
        End Try


    End Function


    ''' <summary>
    ''' Leaving the water hauls tab with unsaved changes asks whether to save, defaulting to Yes. A
    ''' save needs prvValidateWaterHauls to pass; otherwise a warning shows and cancelling keeps the
    ''' user on the tab. Declining reloads the hauls for the current property and date, which drops
    ''' the edits, and sets m_bsReloadDailyTabs.
    ''' </summary>
    Private Sub tpDailyWaterHauls_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tpDailyWaterHauls.Validating

        If prvCheckForChangesDailyWaterHauls() = True Then
            modMain.r = Msg2.YesNoWarningMsg("Want to save Water Haul?", modMain.sApp, Windows.Forms.MessageBoxDefaultButton.Button1)
            If modMain.r = Windows.Forms.DialogResult.Yes Then

                modMain.bResult = prvValidateWaterHauls()
                If modMain.bResult Then

                    prvSaveDailyWaterHauls()
                Else
                    Msg2.WarnMsg("Problems must be corrected to save Water Haul", modMain.sApp)
                    e.Cancel = True
                End If
            Else
                prvLoadDailyWaterHauls(m_sPropertyNumber, m_dtmDate)
                m_bsReloadDailyTabs = True
            End If
        Else

        End If

    End Sub


    ''' <summary>
    ''' The ticket type decides which haul fields are required, so highlighting follows the selected
    ''' value.
    ''' </summary>
    Private Sub cboWaterTicketType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboWaterTicketType.SelectedIndexChanged
        prvHighlightRequiredForWaterHauls(cboWaterTicketType.SelectedValue)

    End Sub

    ''' <summary>
    ''' The roots reading is converted to line pressure as roots squared times m_dLPRange over 100,
    ''' so 10 roots equals the full range. With a range of 100, 5 roots gives 25. The dependent
    ''' figures are then refreshed by prvCalculateLinearAndSqRoot.
    ''' </summary>
    Private Sub txtDailyGasMeterStaticRoots_Leave(sender As Object, e As EventArgs) Handles txtDailyGasMeterStaticRoots.Leave
        Try
            Dim dRoots As Double = Util.cDbl2(txtDailyGasMeterStaticRoots.Text)
            Dim dLPReading As Double = dRoots ^ 2 * m_dLPRange / 100
            m_txtDailyGasMeterLinePressure.EditValue = dLPReading
            prvCalculateLinearAndSqRoot()
        Catch ex As Exception
            Msg2.ErrMsg(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' The differential uses the same conversion with m_dDiffRange, so 7 roots on a range of 100
    ''' gives 49.
    ''' </summary>
    Private Sub txtDailyGasMeterDifferentialRoots_Leave(sender As Object, e As EventArgs) Handles txtDailyGasMeterDifferentialRoots.Leave
        Try
            Dim dRoots As Double = Util.cDbl2(txtDailyGasMeterDifferentialRoots.Text)
            Dim dDiffReading As Double = dRoots ^ 2 * m_dDiffRange / 100
            m_txtDailyGasMeterDifferential.EditValue = dDiffReading
            prvCalculateLinearAndSqRoot()
        Catch ex As Exception
            Msg2.ErrMsg(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' This follows the compressor oil change flow but records against the pumping unit and reloads
    ''' its daily data.
    ''' </summary>
    Private Sub btnPumpingUnitDriverEngineOilChange_Click(sender As Object, e As EventArgs) Handles btnPumpingUnitDriverEngineOilChange.Click
        Dim dfrmEng As dfrmGetDate
        dfrmEng = New dfrmGetDate
        dfrmEng.Title = "Engine Oil Change"
        dfrmEng.Prompt = "Enter date for oil change :"
        dfrmEng.Date = m_dtmDate
        modMain.r = dfrmEng.ShowDialog
        If modMain.r = Windows.Forms.DialogResult.OK Then
            Try

                modMain.dtmDate1 = dfrmEng.Date
                prvPumpingUnitEngineOilChangeAdd(m_sPropertyNumber, modMain.dtmDate1)
                prvLoadDailyEquipPumpingUnit()

            Catch ex As Exception
                Msg2.ErrMsg(ex.Message, "")
            End Try
        End If
        dfrmEng.Dispose()
    End Sub

    ''' <summary>
    ''' The basis changes what the compressor driver fields require, so their enabled state and
    ''' highlighting are reset.
    ''' </summary>
    Private Sub cboEquipCompressorFuelBasis_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEquipCompressorFuelBasis.SelectedIndexChanged
        prvEnableEquipCompressorDriverControls()

    End Sub

    ''' <summary>
    ''' The basis changes what the pumping unit driver fields require, so their state is reset in
    ''' the same way.
    ''' </summary>
    Private Sub cboEquipPumpingUnitFuelBasis_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEquipPumpingUnitFuelBasis.SelectedIndexChanged
        prvEnableEquipPumpingUnitDriverControls()
    End Sub
End Class
