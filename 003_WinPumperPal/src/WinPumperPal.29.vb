' Handles validation and navigation events for the main form's daily, status and run-ticket tabs,
' plus a few toolbar and ribbon commands. Most field checks follow one pattern: a Validating
' handler tests the entered value and sets or clears a message on the shared m_dxErrorProvider.
' None of these handlers sets e.Cancel, so focus can still leave the field. Tab and grid-row
' handlers are different: they call the matching prvCheckForChanges/prvValidate/prvSave/prvLoad
' routines and can block leaving. When the user discards changes, they reload the data and set
' m_bsReloadDailyTabs. The lease/well toggle and the uncheck-all command rebuild the lease list
' through prvLoadLeasesOrWells and then refresh the module-level property number, lease name and
' producing method.
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal_DataAccessPkg.DSWinPumperPal
Imports WinPumperPal_DataAccessPkg.DSWinPumperPal.VendorRow
Imports WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters
Imports System.Data.SqlClient

Imports DevComponents.DotNetBar
Imports DevExpress.XtraEditors
Imports WinPumperPal.Calculation 


Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region "DailyTab events"

    ''' <summary>
    ''' Checks downtime for a range of 0 to 24 hours and keeps the reason combo's error in step with
    ''' it. An out-of-range value exits early, so the old error on this field stays and the fuel
    ''' recalculation is skipped. Text that is valid or not numeric clears this field's error and
    ''' reruns prvPumpingUnitCalcFuel.
    ''' </summary>
    Private Sub txtDailyPumpingUnitDowntime_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDailyPumpingUnitDowntime.Validating
        If IsNumeric(Me.txtDailyPumpingUnitDowntime.Text) Then
            If Me.txtDailyPumpingUnitDowntime.EditValue < 0 Or Me.txtDailyPumpingUnitDowntime.EditValue > 24 Then
                Me.m_dxErrorProvider.SetError(sender, "Downtime must be between 0 and 24 hours")
                Exit Sub
            Else
                ' A reason is only demanded for positive downtime; "<None>" counts as no reason.
                ' Example: 3 hours with "<None>" flags the combo, while 0 hours clears it.
                If Me.txtDailyPumpingUnitDowntime.EditValue > 0 Then
                    If Util.IsNothing2(Me.cboDailyPumpingUnitReason.Text) Or Me.cboDailyPumpingUnitReason.Text = "<None>" Then
                        Me.m_dxErrorProvider.SetError(Me.cboDailyPumpingUnitReason, "Pumping Unit Reason is required if Pumping Unit Downtime is greater than 0 hours")
                    Else
                        Me.m_dxErrorProvider.SetError(Me.cboDailyPumpingUnitReason, "")
                    End If
                Else
                    Me.m_dxErrorProvider.SetError(Me.cboDailyPumpingUnitReason, "")
                End If
            End If
        Else
            ' Text that is not numeric cannot prove downtime is positive, so no reason is
            ' required.
            Me.m_dxErrorProvider.SetError(Me.cboDailyPumpingUnitReason, "")
        End If
        Me.m_dxErrorProvider.SetError(sender, Nothing)
        prvPumpingUnitCalcFuel()
    End Sub

    ''' <summary>
    ''' Applies the same downtime-needs-reason rule as the downtime field. The error appears
    ''' whichever of the two controls the user leaves last.
    ''' </summary>
    Private Sub cboDailyPumpingUnitReason_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboDailyPumpingUnitReason.Validating
        'Require PU DT Reason if PU DT is greater 0
        If Util.IsNothing2(Me.cboDailyPumpingUnitReason.Text) Or Me.cboDailyPumpingUnitReason.Text = "<None>" Then
            If Util.cDbl2(Me.txtDailyPumpingUnitDowntime.Text) > 0 Then
                Me.m_dxErrorProvider.SetError(Me.cboDailyPumpingUnitReason, "Pumping Unit Reason is required if Pumping Unit Downtime is greater than 0 hours")
                Exit Sub
            End If
        End If
        Me.m_dxErrorProvider.SetError(sender, Nothing)
    End Sub

#End Region

#Region "DailyStatus Events"

    ''' <summary>
    ''' Runs when focus leaves the status tab page with unsaved status edits. Yes validates and
    ''' saves the edits, but a failed validation cancels the move so the user stays on the tab. No
    ''' reloads the stored status, which throws away the edits, and flags the daily tabs for reload.
    ''' </summary>
    Private Sub tpDailyStatus_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tpDailyStatus.Validating
        If prvCheckForChangesDailyStatus() Then
            If Msg2.YesNoWarningMsg("Want to save Status?", sApp, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                bResult = prvValidateDailyStatus()
                ' In this single-line If, every statement after Then runs on success and every
                ' statement after Else runs on failure, including e.Cancel = True and the exit.
                If bResult Then prvSaveDailyStatus() : e.Cancel = False Else : Msg2.InfoMsg("Problems must be corrected to save Status", sApp) : e.Cancel = True : Exit Sub
            Else
                prvLoadDailyStatus(m_sPropertyNumber, m_dtmDate)
                m_bsReloadDailyTabs = True
                e.Cancel = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same save-or-discard prompt as the tab page, but only when the status grid itself
    ''' is the active control. Setting e.Allow to False keeps the current row focused until its
    ''' problems are fixed.
    ''' </summary>
    Private Sub gvStatus_BeforeLeaveRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles gvStatus.BeforeLeaveRow

        If Me.ActiveControl.Name = "grdStatus" Then
            If prvCheckForChangesDailyStatus() Then
                r = Msg2.YesNoWarningMsg("Want to save Status?", sApp, MessageBoxDefaultButton.Button1)
                If r = DialogResult.Yes Then
                    bResult = prvValidateDailyStatus()
                    If bResult Then prvSaveDailyStatus() Else : Msg2.WarnMsg("Problems must be corrected to save Status", sApp) : e.Allow = False : Exit Sub
                Else
                    prvLoadDailyStatus(m_sPropertyNumber, m_dtmDate)
                    m_bsReloadDailyTabs = True
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' When sDowntimeType is "C", this combo holds the downtime category; otherwise it holds the
    ''' reason. The message changes to match, and both cases require the combo when downtime is
    ''' above 0.
    ''' </summary>
    Private Sub cboStatusReason1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboStatusReason1.Validating
        'Require reason if doowntime is > 0
        If Util.IsNothing3(cboStatusReason1.Text) Then
            If Util.cDbl2(txtStatusDownTime.Text) > 0 Then
                If sDowntimeType = "C" Then
                    Me.m_dxErrorProvider.SetError(Me.cboStatusReason1, "Downtime Category is required if Downtime is greater than 0 hours")
                Else
                    Me.m_dxErrorProvider.SetError(Me.cboStatusReason1, "Downtime Reason is required if Downtime is greater than 0 hours")
                End If
                Exit Sub
            End If
        End If
        Me.m_dxErrorProvider.SetError(sender, Nothing)
    End Sub

    ''' <summary>
    ''' The second combo is only required in category mode ("C"), where it carries the reason. In
    ''' other modes, positive downtime with a blank combo exits without setting or clearing the
    ''' error.
    ''' </summary>
    Private Sub cboStatusReason2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboStatusReason2.Validating
        'Require reason if downtime is > 0.
        If Util.IsNothing3(cboStatusReason2.Text) Then
            If Util.cDbl2(txtStatusDownTime.Text) > 0 Then
                If sDowntimeType = "C" Then
                    Me.m_dxErrorProvider.SetError(Me.cboStatusReason2, "Downtime Reason is required if Downtime is greater than 0 hours")
                End If
                Exit Sub
            End If
        End If
        Me.m_dxErrorProvider.SetError(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Choke size is required and has an upper limit of 64. No lower limit is checked.
    ''' </summary>
    Private Sub txtStatusChoke_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtStatusChoke.Validating
        'Required Choke, Max 64
        If Not IsNumeric(Me.txtStatusChoke.Text) Then
            Me.m_dxErrorProvider.SetError(sender, "Choke Size is required")
        Else
            If Me.txtStatusChoke.EditValue > 64 Then
                Me.m_dxErrorProvider.SetError(sender, "Choke Size can not exceed 64")
            Else
                Me.m_dxErrorProvider.SetError(sender, Nothing)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both pressure checks accept a range of -30 to 20000 inclusive, and blank or non-numeric text
    ''' counts as missing.
    ''' </summary>
    Private Sub txtStatusTbgPres_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtStatusTbgPres.Validating
        'Require TbgPres >= -30 and <= 20000
        If Not IsNumeric(Me.txtStatusTbgPres.Text) Then
            Me.m_dxErrorProvider.SetError(sender, "Tubing Pressure is required")
        Else
            If Me.txtStatusTbgPres.EditValue < -30 Or Me.txtStatusTbgPres.EditValue > 20000 Then
                Me.m_dxErrorProvider.SetError(sender, "Tubing Pressure must be between -30 and 20000")
            Else
                Me.m_dxErrorProvider.SetError(sender, Nothing)
            End If
        End If
    End Sub

    Private Sub txtStatusCsgPres_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtStatusCsgPres.Validating
        'Require CsgPres >= -30 and <= 20000
        If Not IsNumeric(Me.txtStatusCsgPres.Text) Then
            Me.m_dxErrorProvider.SetError(sender, "Casing Pressure is required")
        Else
            If Me.txtStatusCsgPres.EditValue < -30 Or Me.txtStatusCsgPres.EditValue > 20000 Then
                Me.m_dxErrorProvider.SetError(sender, "Casing Pressure must be between -30 and 20000")
            Else
                Me.m_dxErrorProvider.SetError(sender, Nothing)
            End If
        End If
    End Sub

#End Region

#Region "Daily Run Ticket Events"
    ''' <summary>
    ''' The button caption names the mode to switch to: "Wells" means leases are shown now.
    ''' prvSaveLease runs before either reload. The INA load options are used when the equipment or
    ''' lease menu is active. On a successful load the first row or chosen lease is selected, and
    ''' the module fields for property number, lease name and producing method are refreshed. When
    ''' the daily menu is active, the daily view is then refreshed through prvDailySelected.
    ''' </summary>
    Private Sub btnLeasesOrWells_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeasesOrWells.Click
        Dim sNewPropertyNumber As String = ""
        Dim sNewLeasePropertyNumber As String = ""
        Select Case Me.btnLeasesOrWells.Text
            Case "Wells"
                ' The current lease's property number is passed to the well load. After loading,
                ' the combo is still set to the first row of the Lease table.
                sNewPropertyNumber = Util.MNStr(Me.cboLeaseSummary.EditValue)
                prvSaveLease()
                If m_bIsEquipmentMenuActive Or m_bIsLeaseMenuActive Then
                    bResult = prvLoadLeasesOrWells(LeaseLoadOptions.WellsWithINA, sNewPropertyNumber, "")
                Else
                    bResult = prvLoadLeasesOrWells(LeaseLoadOptions.Wells, sNewPropertyNumber, "")
                End If
                If bResult Then
                    Me.btnLeasesOrWells.Text = "Leases"
                    Me.lblLeaseOrWell.Text = "Well:" : Me.lblLeaseOrWell.Update()
                    Me.btnLeasesOrWells.Enabled = True
                    If m_dsWinPumperPal.Lease.Count > 0 Then
                        Me.cboLeaseSummary.EditValue = m_dsWinPumperPal.Lease.Rows(0)("PropertyNumber")
                        Me.m_sPropertyNumber = prvGetSelectedLeaseValue()
                        Me.m_sLeaseName = m_bsLeaseSummary.Current("LeaseName") & ""
                        Me.m_sProdMethLT = Util.MNStr(m_bsLeaseSummary.Current("ProducingMethod"))
                        If m_bIsDailyMenuActive Then prvDailySelected()
                    End If
                End If
            ' Switching back to leases: the current well's CentralLease value is remembered so the
            ' lease that well belongs to can be reselected.
            Case Else
                If Not m_bsLeaseSummary.Current Is Nothing Then
                    sNewLeasePropertyNumber = m_bsLeaseSummary.Current("CentralLease") & ""
                End If
                prvSaveLease()
                Me.btnLeasesOrWells.Text = "Wells"
                Me.lblLeaseOrWell.Text = "Lease:" : Me.lblLeaseOrWell.Update()
                If m_bIsEquipmentMenuActive Or m_bIsLeaseMenuActive Then
                    bResult = prvLoadLeasesOrWells(LeaseLoadOptions.LeasesWithINA, "", sNewLeasePropertyNumber)
                Else
                    bResult = prvLoadLeasesOrWells(LeaseLoadOptions.Leases, "", sNewLeasePropertyNumber)
                End If
                If bResult Then
                    If m_dsWinPumperPal.Lease.Count > 0 Then
                        ' With no remembered lease, falls back to the first loaded row.
                        If sNewLeasePropertyNumber = "" Then sNewLeasePropertyNumber = m_dsWinPumperPal.Lease.Rows(0)("PropertyNumber")
                        Me.cboLeaseSummary.EditValue = sNewLeasePropertyNumber
                        Me.m_sPropertyNumber = sNewLeasePropertyNumber
                        Me.m_sLeaseName = m_bsLeaseSummary.Current("LeaseName") & ""
                        Me.m_sProdMethLT = Util.MNStr(m_bsLeaseSummary.Current("ProducingMethod"))
                        Me.cboLeaseSummary.Update()
                        If m_bIsDailyMenuActive Then prvDailySelected()
                    End If
                Else
                    ' A failed load returns the combo to the property that was selected before.
                    Me.cboLeaseSummary.EditValue = m_sPropertyNumber
                End If
        End Select
    End Sub

    Private Sub dtpReportEndDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpReportEndDate.Validating
        prvReportEndDateValidation()
    End Sub

    ''' <summary>
    ''' Limits the end date to today's date with the time removed. If the end date falls before the
    ''' begin date, the begin date is pulled back to match. Example: begin on day 10 and end set to
    ''' day 5 leaves both on day 5.
    ''' </summary>
    Public Sub prvReportEndDateValidation()
        If Me.dtpReportEndDate.Value > dtmNow.Date Then
            Msg2.ErrMsg("End Date can not be greater than the current date", "")
            Me.dtpReportEndDate.Value = dtmNow.Date
        End If
        If Me.dtpReportEndDate.Value < Me.dtpReportBeginDate.Value Then
            Me.dtpReportBeginDate.Value = Me.dtpReportEndDate.Value
        End If
    End Sub

    Private Sub dtpReportBeginDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpReportBeginDate.Validating
        prvReportBeginDateValidation()
    End Sub

    
    ''' <summary>
    ''' Mirror of the end-date rule: the begin date is capped at today, and a begin date after the
    ''' end date pushes the end date forward to match.
    ''' </summary>
    Public Sub prvReportBeginDateValidation()
        If Me.dtpReportBeginDate.Value > dtmNow.Date Then
            Msg2.ErrMsg("Begin Date can not be greater than the current date", "")
            Me.dtpReportBeginDate.Value = dtmNow.Date
        End If
        If Me.dtpReportBeginDate.Value > Me.dtpReportEndDate.Value Then
            Me.dtpReportEndDate.Value = Me.dtpReportBeginDate.Value
        End If
    End Sub

    ''' <summary>
    ''' Static roots are always required and must lie between 0 and 10.
    ''' </summary>
    Private Sub txtDailyGasMeterStaticRoots_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDailyGasMeterStaticRoots.Validating
        If Util.IsNothing2(Me.txtDailyGasMeterStaticRoots.Text) Then
            Me.m_dxErrorProvider.SetError(Me.txtDailyGasMeterStaticRoots, "Static Roots is required")
        Else
            If Me.txtDailyGasMeterStaticRoots.EditValue < 0 Or Me.txtDailyGasMeterStaticRoots.EditValue > 10 Then
                Me.m_dxErrorProvider.SetError(Me.txtDailyGasMeterStaticRoots, "Static Roots must be between 0 and 10")
            Else
                Me.m_dxErrorProvider.SetError(Me.txtDailyGasMeterStaticRoots, Nothing)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Differential roots are only checked when chkCalcGas is ticked. Otherwise any earlier error
    ''' is cleared, so switching off calculation does not leave a stale error.
    ''' </summary>
    Private Sub txtDailyGasMeterDifferentialRoots_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDailyGasMeterDifferentialRoots.Validating
        If Me.chkCalcGas.Checked Then
            If Util.IsNothing2(Me.txtDailyGasMeterDifferentialRoots.Text) Then
                Me.m_dxErrorProvider.SetError(Me.txtDailyGasMeterDifferentialRoots, "Differential Roots is required for Sq Root gas meters")
            Else
                If Me.txtDailyGasMeterDifferentialRoots.EditValue < 0 Or Me.txtDailyGasMeterDifferentialRoots.EditValue > 10 Then
                    Me.m_dxErrorProvider.SetError(Me.txtDailyGasMeterDifferentialRoots, "Differential Roots must be between 0 and 10")
                Else
                    Me.m_dxErrorProvider.SetError(Me.txtDailyGasMeterDifferentialRoots, Nothing)
                End If
            End If
        Else
            Me.m_dxErrorProvider.SetError(Me.txtDailyGasMeterDifferentialRoots, Nothing)
        End If
    End Sub

    Private Sub cboTicketType_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTicketType.EditValueChanged
        Dim sTicketType As String
        ' Appending "" turns a missing edit value into an empty string before the required fields
        ' are highlighted for that ticket type.
        sTicketType = Me.cboTicketType.EditValue & ""
        prvHighlightRequiredForRunTicket(sTicketType)
    End Sub
#End Region

#Region "Daily Status"

    ''' <summary>
    ''' The error is cleared first so each pass starts fresh. Status "SI" highlights the shut-in
    ''' fields and requires downtime of exactly 24. Any other status flags downtime of exactly 24,
    ''' and it blanks SI pressure and SI hours and resets their colors. Example: a non-SI status
    ''' with 24 hours is flagged, while 23.5 hours is accepted.
    ''' </summary>
    Private Sub cboStatusStatus_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboStatusStatus.Validating
        Dim dDT As Double
        Dim dSI As Double
        Me.m_dxErrorProvider.SetError(sender, Nothing)
        If Util.IsNothing3(Me.cboStatusStatus.Text) Then
            Me.m_dxErrorProvider.SetError(sender, "Status is required")
        Else
            If Me.cboStatusStatus.Text = "SI" Then
                Me.txtStatusSiPres.BackColor = Color.Yellow
                Me.txtStatusSIHours.BackColor = Color.Yellow
                Me.txtStatusDownTime.BackColor = Color.Yellow
                Me.cboStatusReason1.BackColor = Color.Yellow
                dDT = Util.MNDbl(Me.txtStatusDownTime.EditValue)
                If dDT = 24 Then
                    Me.m_dxErrorProvider.SetError(Me.txtStatusDownTime, Nothing)
                Else
                    Me.m_dxErrorProvider.SetError(Me.txtStatusDownTime, "Downtime must be 24 hr if Status is SI")
                End If
            Else
                dSI = Util.MNDbl(Me.txtStatusDownTime.EditValue)
                If dSI = 24 Then
                    Me.m_dxErrorProvider.SetError(Me.txtStatusDownTime, "Downtime must be < 24 hr if Status is PR")
                Else
                    Me.m_dxErrorProvider.SetError(Me.txtStatusDownTime, Nothing)
                End If
                Me.txtStatusSiPres.BackColor = System.Drawing.SystemColors.Window
                Me.txtStatusSIHours.BackColor = System.Drawing.SystemColors.Window
                Me.txtStatusSiPres.Text = ""
                Me.txtStatusSIHours.Text = ""
                Me.txtStatusDownTime.BackColor = System.Drawing.SystemColors.Window
                Me.cboStatusReason1.BackColor = System.Drawing.SystemColors.Window
            End If

        End If
    End Sub

    Private Sub cboStatusProdMethod_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboStatusProdMethod.Validating
        If Util.IsNothing3(Me.cboStatusProdMethod.Text) Then
            Me.m_dxErrorProvider.SetError(Me.cboStatusProdMethod, "Producing Method is required")
        Else
            Me.m_dxErrorProvider.SetError(Me.cboStatusProdMethod, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' SI pressure must be blank at 0 hours downtime and present at 24 hours. Between those, for
    ''' example at 12 hours, either is accepted.
    ''' </summary>
    Private Sub txtStatusSiPres_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtStatusSiPres.Validating
        If Util.cDbl2(Me.txtStatusDownTime.Text) = 0 Then
            If Not Util.IsNothing2(Me.txtStatusSiPres.Text) Then
                Me.m_dxErrorProvider.SetError(sender, "SI Pressure must be blank if Downtime is 0 hours")
                Exit Sub
            End If
        End If
        If Util.cDbl2(Me.txtStatusDownTime.Text) = 24 Then
            If Util.IsNothing2(Me.txtStatusSiPres.Text) Then
                Me.m_dxErrorProvider.SetError(sender, "SI Pressure is required if Downtime is 24 hours")
                Exit Sub
            End If
        End If
        Me.m_dxErrorProvider.SetError(sender, Nothing)
    End Sub

    ''' <summary>
    ''' The 0-to-24 range check runs first. An out-of-range value reports only that message, even if
    ''' the downtime rules below would also fail.
    ''' </summary>
    Private Sub txtStatusSIHours_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtStatusSIHours.Validating
        'If SI Hours is blank when status = SI, do not allow save
        Dim dSIHours As Double
        dSIHours = Util.cDbl2(Me.txtStatusSIHours.Text)
        If dSIHours < 0 Or dSIHours > 24 Then
            Me.m_dxErrorProvider.SetError(sender, "SI Hours must be between 0 and 24 hours")
            Exit Sub
        End If
        If Util.cDbl2(Me.txtStatusDownTime.Text) = 0 Then
            If Not Util.IsNothing2(Me.txtStatusSIHours.Text) Then
                Me.m_dxErrorProvider.SetError(sender, "SI Hours must be blank if Downtime is 0 hours")
                Exit Sub
            End If
        End If
        If Util.cDbl2(Me.txtStatusDownTime.Text) = 24 Then
            If Util.IsNothing2(Me.txtStatusSIHours.Text) Then
                Me.m_dxErrorProvider.SetError(sender, "SI Hours are required Downtime is 24 hours")
                Exit Sub
            End If
        End If
        Me.m_dxErrorProvider.SetError(sender, Nothing)
    End Sub

#End Region

#Region "ToolBar"
    ''' <summary>
    ''' Toggles the daily grid's footer totals and keeps the check state, the shared bGridTotal flag
    ''' and the Settings/GridTotal user setting the same. This means the choice persists to later
    ''' sessions.
    ''' </summary>
    Private Sub tsShowGridTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsShowGridTotal.Click
        If tsShowGridTotal.Checked Then
            bGridTotal = False : tsShowGridTotal.Checked = False
            gvDaily.OptionsView.ShowFooter = False
            UserIni.WriteBoolean("Settings", "GridTotal", False)
        Else
            bGridTotal = True : tsShowGridTotal.Checked = True
            gvDaily.OptionsView.ShowFooter = True   'Turn show footer on
            UserIni.WriteBoolean("Settings", "GridTotal", True)
        End If
    End Sub
#End Region

#Region "Run Ticket Data Grid"
    ''' <summary>
    ''' Uses the same save-or-discard prompt as the status grid, applied to run tickets and only
    ''' while grdRunTickets is the active control. Errors from the prompt, validation or save are
    ''' shown to the user. The outer Try discards any other exception.
    ''' </summary>
    Private Sub gvRunTicket_BeforeLeaveRow(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles gvRunTicket.BeforeLeaveRow
        Dim ex As Exception

        d2("gvRunTicket_BeforeLeaveRow-" + Now.ToString)

        Try
            If Me.ActiveControl.Name = "grdRunTickets" Then
                Try
                    If prvCheckForChangesDailyRunTicket() Then
                        r = Msg2.YesNoWarningMsg("Want to save Run Ticket?", sApp, MessageBoxDefaultButton.Button1)
                        If r = DialogResult.Yes Then
                            bResult = prvValidateRunTicket()
                            If bResult Then prvSaveDailyRunTicket() Else : Msg2.WarnMsg("Problems must be corrected to save run tickets", sApp) : e.Allow = False : Exit Sub
                        Else
                            prvLoadDailyRunTicket(m_sPropertyNumber, m_dtmDate)
                            m_bsReloadDailyTabs = True
                        End If
                    End If
                Catch ex
                    Msg2.ErrMsg(ex, sApp)
                End Try
            End If
        Catch ex
        End Try

    End Sub

    ''' <summary>
    ''' Forwards row focus changes to the shared run-ticket selection routine and shows any error in
    ''' a message box.
    ''' </summary>
    Private Sub gvRunTicket_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvRunTicket.FocusedRowChanged
        Dim ex As Exception
        Try
            prvRunTicketGrid_SelectionChanged()
        Catch ex
            Msg2.ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when the user changed the combo. "CURRENT" sets the ticket date to the row's own
    ''' date; any other choice sets it one day earlier. Example: a row dated day D gets a ticket
    ''' date of D-1. The change is made to the in-memory dataset row, and a missing current row ends
    ''' the handler.
    ''' </summary>
    Private Sub cboActualTicketDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboActualTicketDate.Leave
        Dim drDailyRunTicket As DSWinPumperPal.DailyRunTicketRow
        Dim ex As Exception
        Try
            If cboActualTicketDate.IsModified Then
                drDailyRunTicket = Nothing
                drDailyRunTicket = prvGetCurrentDailyRunTicketRow()
                If IsNothing(drDailyRunTicket) Then
                    Exit Sub
                End If
                If cboActualTicketDate.Text = "CURRENT" Then
                    drDailyRunTicket("TicketDate") = drDailyRunTicket("Date")
                Else
                    'If last check out is used 
                    drDailyRunTicket("TicketDate") = DateAdd(DateInterval.Day, -1, drDailyRunTicket("Date"))
                End If
            End If

        Catch ex
        End Try
    End Sub

#End Region

#Region "Riba Bar"

    Private Sub tsUnCheckAllLeases_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsUnCheckAllLeases.Click
        prvUnCheckAllLeases()
    End Sub

    ''' <summary>
    ''' Refills m_dtLease with a fresh adapter on the current connection string, clears the Checked
    ''' flag on every row and saves the table through prvSaveLease2. The lease list is reloaded, in
    ''' lease mode with no selection, even when the update failed. The initialized flag is then set.
    ''' </summary>
    Private Sub prvUnCheckAllLeases()
        Dim drLease As DSWinPumperPal.LeaseRow
        Dim LeaseTableAdapter1 As DSWinPumperPalTableAdapters.LeaseTableAdapter
        Dim ex As Exception

        Try
            LeaseTableAdapter1 = New DSWinPumperPalTableAdapters.LeaseTableAdapter
            LeaseTableAdapter1.Connection.ConnectionString = sConnString
            LeaseTableAdapter1.Fill(m_dtLease)

            For Each drLease In m_dtLease.Rows
                drLease("Checked") = False
            Next
            prvSaveLease2(m_dtLease)
        Catch ex
            Msg2.ErrMsg(ex.Message, sApp)
        End Try
        prvLoadLeasesOrWells(LeaseLoadOptions.Leases, "", "")
        m_bIsLeaseInitialized = True
    End Sub

    ''' <summary>
    ''' Opens the support web page through Util.Run.
    ''' </summary>
    Private Sub tsHelpDesk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsHelpDesk.Click
        Util.Run("http://support.fieldsoftware.example")
    End Sub

    ''' <summary>
    ''' Opens a MAPI mail window addressed to support with the subject already filled in. Any
    ''' failure, such as no mail client being available, is shown as an error message.
    ''' </summary>
    Private Sub tsEmailSupport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsEmailSupport.Click
        Dim ex As Exception
        Try
            Dim msgObj As Global.WinPumperPal.SendFileTo.MAPI = New Global.WinPumperPal.SendFileTo.MAPI
            msgObj.AddRecipientTo("support@fieldsoftware.example")
            msgObj.SendMailPopup("PumperPal Support", "")
        Catch ex
            Msg2.ErrMsg(ex.Message, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the registration dialog modally, so the form waits until it closes.
    ''' </summary>
    Private Sub tsChangeRegistration_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsChangeRegistration.Click
        Register_Trial.ShowDialog()
    End Sub

#End Region

End Class
