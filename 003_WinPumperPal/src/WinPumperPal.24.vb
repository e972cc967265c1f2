' Routes the main form's button, menu, grid and editor events to private helpers elsewhere in this
' partial class, and many handlers wrap the call so an exception is shown through ErrMsg instead
' of escaping. Run tickets, water hauls and status rows share one save path: validate, save, then
' rerun prvCalcAndValidate with the same arguments and show its message only while
' bShowValidationMsg is True. Their delete handlers discard a Detached new row without asking and
' confirm before deleting a stored row. A long list of numeric text editors shares three handlers
' that select the text on entry, drop keystrokes other than digits, minus, period, space and
' backspace, and turn the parsed text into a Single or DBNull. Menu handlers save pending data
' before retrieving or changing a route, transferring leases or renaming, and a rename starts a
' new instance on a rebuilt .sdf file name and exits this one.
Imports DataObjects
Imports WinPumperPal_DataAccessPkg.DSWinPumperPal
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal.Calculation

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Guard for the report-lease checklist: m_lstReportLeases_ItemCheck returns at once while this
    ''' evaluates True, so check changes made during that time do not reach Leases_ItemCheck. It is
    ''' declared as Object, and while it is still Nothing the If test converts it to False, so the
    ''' handler runs normally.
    ''' </summary>
    Private bIsCheckingLeases As Object

    ''' <summary>
    ''' Binding for the company table; tsChangeCompanyName_Click writes the new CompanyName into its
    ''' Current row just before prvSaveCompany.
    ''' </summary>
    Friend WithEvents m_bsCompany As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Binding for the pumper table; tsChangePumperNumber_Click writes the new PumperNo into its
    ''' Current row just before prvSavePumper.
    ''' </summary>
    Friend WithEvents m_bsPumper As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Binding for water-haul rows; the RowState of its Current row decides whether
    ''' btnDeleteWaterHaul_Click silently cancels a new row or asks before deleting a stored one.
    ''' </summary>
    Friend WithEvents m_bsDailyWaterHauls As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Binding for daily status rows; btnDeleteStatus_Click reads its Current row the same way the
    ''' water-haul delete does.
    ''' </summary>
    Friend WithEvents m_bsDailyStatus As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Options button; besides opening the menu, it is the control that cmOptions is positioned
    ''' against.
    ''' </summary>
    Friend WithEvents btnOptions As System.Windows.Forms.Button
    ''' <summary>
    ''' Popup holding the items handled in the Top Menus region; btnOptions_Click opens it at a
    ''' fixed offset from the button.
    ''' </summary>
    Friend WithEvents cmOptions As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' btnAddStatus_Click disables this button, but only after both the add and the required-field
    ''' highlighting have run without an exception.
    ''' </summary>
    Friend WithEvents btnAddStatus As System.Windows.Forms.Button

#Region "Daily Run Ticket"
    ''' <summary>
    ''' Offers to keep the current run ticket before a new one is started. A Detached row, which is
    ''' new and not yet in the table, is unsaved by definition, so the user is asked straight away.
    ''' Any other row is asked about only when prvCheckForChangesDailyRunTicket reports changes. Yes
    ''' validates and saves, and a failed validation returns without adding, so the entries stay on
    ''' screen. No cancels the edit. Exceptions in this first phase are shown but do not stop the
    ''' new ticket from being added.
    ''' </summary>
    Private Sub btnAddRunTicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRunTicket.Click
        Dim drv As DataRowView, s As String

        d2("btnAddRunTicket_Click-" & Now.ToString)

        ' Moving focus to the button makes the editor the user was typing in leave and validate.
        ' With default data binding, that commits its text into the current row before the change
        ' check below reads it, so a last unconfirmed keystroke is not missed.
        btnAddRunTicket.Focus()

        ' Current is Nothing when the run-ticket list is empty. The save prompt is then skipped
        ' entirely, and the code goes straight to adding.
        drv = CType(m_bsDailyRunTicket.Current, DataRowView)
        If Not drv Is Nothing Then
            ' The prompt depends on RowState. Detached means the row exists only in the binding
            ' source; Added, Modified and Unchanged rows are already part of the table, so they
            ' need a change check first.
            Select Case drv.Row.RowState
                Case DataRowState.Detached
                    Try
                        ' The save prompts here pass Button1 as the default button, while the
                        ' delete prompts further down pass Button2.
                        r = YesNoWarningMsg("Want to save Run Ticket?", sApp, MessageBoxDefaultButton.Button1)
                        If r = Windows.Forms.DialogResult.Yes Then
                            ' The outcome of validation decides whether the save may go ahead. The
                            ' result is kept in bResult, which the other save handlers in this
                            ' file also use.
                            bResult = prvValidateRunTicket()
                            If bResult = True Then
                                ' Reached only with a valid ticket. After saving, control leaves
                                ' the Select and continues to the add step.
                                prvSaveDailyRunTicket()
                            Else
                                ' The ticket cannot be saved as it is, so the handler exits before
                                ' prvAddDailyRunTicket. No new ticket is created, and the entries
                                ' stay in place to be corrected.
                                WarnMsg("Problems must be corrected to save run tickets", sApp)
                                Exit Sub
                            End If
                        Else
                            ' cancel edit
                            m_bsDailyRunTicket.CancelEdit()
                        End If
                    Catch ex As Exception
                        ' A failure while asking or saving is only reported, and control then
                        ' falls through to the add step below.
                        ErrMsg(ex, sApp)
                    End Try

                ' Rows already in the table are offered for saving only if something changed, so
                ' pressing Add on an unedited ticket goes straight to the new one.
                Case Else
                    Try
                        ' When no changes are reported, neither the prompt nor CancelEdit runs,
                        ' and the current row is left exactly as it was.
                        If prvCheckForChangesDailyRunTicket() = True Then
                            r = YesNoWarningMsg("Want to save Run Ticket?", sApp, MessageBoxDefaultButton.Button1)
                            If r = Windows.Forms.DialogResult.Yes Then
                                ' Same validation gate as the Detached branch: the current ticket
                                ' is saved only when prvValidateRunTicket returns True.
                                bResult = prvValidateRunTicket()
                                If bResult = True Then
                                    prvSaveDailyRunTicket()
                                Else
                                    WarnMsg("Problems must be corrected to save run tickets", sApp)
                                    ' Same early return as the Detached branch: no new ticket is
                                    ' added while the current one fails validation.
                                    Exit Sub
                                End If
                            Else
                                ' cancel edit
                                m_bsDailyRunTicket.CancelEdit()
                                ' Only this branch sets m_bsReloadDailyTabs after cancelling. The
                                ' Detached branch cancels without setting it.
                                m_bsReloadDailyTabs = True
                            End If
                        End If
                    Catch ex As Exception
                        ' As in the Detached branch, a failure is reported and the add still runs
                        ' afterwards.
                        ErrMsg(ex, sApp)
                    End Try
            End Select
        End If

        ' add Run Ticket
        Try
            ' Reached whenever the handler did not exit early: after No, after a successful save,
            ' after a reported exception, or when no ticket was current.
            prvAddDailyRunTicket()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the run-ticket number exactly as typed in txtTicketNoRunTicket, with no trimming or
    ''' format checks. An empty box gives an empty string, and Nothing comes back only if reading
    ''' the text throws.
    ''' </summary>
    Private Function prvGetTicketNumber() As String
        Dim s As String

        ' Setting the result to Nothing first gives the function a defined value on every exit
        ' path, including the catch.
        prvGetTicketNumber = Nothing

        Try
            ' The text is read as is. A number such as " 104 " keeps its spaces.
            s = txtTicketNoRunTicket.Text
            prvGetTicketNumber = s
        Catch ex As Exception
            ' A failure to read the box yields Nothing rather than an exception, so callers must
            ' allow for a missing number.
            prvGetTicketNumber = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Saves the current run ticket only when prvValidateRunTicket passes, then reruns the shared
    ''' calculation and validation. The water-haul and status Save buttons follow the same sequence,
    ''' and all three pass identical arguments to prvCalcAndValidate.
    ''' </summary>
    Private Sub btnSaveRunTicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveRunTicket.Click
        Try
            ' No prompt is shown here. The user pressed Save, so validation alone decides whether
            ' the row is stored.
            bResult = prvValidateRunTicket()
            If bResult = True Then
                prvSaveDailyRunTicket()
                ' This runs only after a successful save. A False result is reported only while
                ' bShowValidationMsg is True; otherwise it is dropped silently and the save
                ' stands.
                If prvCalcAndValidate(sMsg, False, Nothing, DateTime.MinValue, False) = False Then
                    If bShowValidationMsg = True Then
                        ' Shows sMsg as it stands once prvCalcAndValidate has returned.
                        ErrMsg(sMsg, sApp)
                    End If
                End If
            Else
                ' user must correct errors
                InfoMsg("Errors must be corrected to save run ticket", sApp)
            End If
        Catch ex As Exception
            ' Exceptions from validation, saving or the calculation all end here. Anything saved
            ' before the failure stays saved.
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current run ticket. A Detached row never reached the table, so CancelEdit simply
    ''' discards it without asking; a stored row is deleted only after the user confirms. With an
    ''' empty list there is no Current row, and nothing happens.
    ''' </summary>
    Private Sub btnDeleteRunTicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteRunTicket.Click
        Dim drv As DataRowView
        Dim r As DialogResult

        drv = CType(m_bsDailyRunTicket.Current, DataRowView)
        ' Nothing is selected, so there is nothing to discard or delete.
        If drv Is Nothing Then Exit Sub
        If drv.Row.RowState = DataRowState.Detached Then
            Try
                ' Discarding the pending new row is all that is needed. It has no stored
                ' counterpart, so no confirmation is asked.
                m_bsDailyRunTicket.CancelEdit()
            Catch ex As Exception
                ErrMsg(ex, sApp)
            End Try
        Else
            Try
                ' Button2 is the default here, the opposite of the save prompts, so the second
                ' button is preselected for this destructive choice.
                r = YesNoWarningMsg("Are you sure you want to delete this Run Ticket?", sApp, MessageBoxDefaultButton.Button2)
                If r = Windows.Forms.DialogResult.Yes Then
                    ' Runs only on an explicit Yes. Any other answer leaves the ticket untouched.
                    prvDeleteDailyRunTicket()
                End If
            Catch ex As Exception
                ErrMsg(ex, sApp)
            End Try
        End If
    End Sub
#End Region

#Region "Daily Water Haul"
    ''' <summary>
    ''' Unlike the run-ticket Add, this goes straight to prvAddDailyWaterHauls, without checking or
    ''' offering to save the current water haul.
    ''' </summary>
    Private Sub btnAddWaterHaul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddWaterHaul.Click
        Try
            prvAddDailyWaterHauls()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Validates, saves and reruns prvCalcAndValidate in the same order and with the same arguments
    ''' as btnSaveRunTicket_Click. An invalid haul is not saved, and an info message is shown
    ''' instead.
    ''' </summary>
    Private Sub btnSaveWaterHaul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveWaterHaul.Click
        Try
            ' Validation comes first, so an invalid haul is never passed to prvSaveDailyWaterHauls
            ' by this handler.
            bResult = prvValidateWaterHauls()
            If bResult = True Then
                prvSaveDailyWaterHauls()
                ' As for run tickets, a False result is shown as an error only while
                ' bShowValidationMsg is True.
                If prvCalcAndValidate(sMsg, False, Nothing, DateTime.MinValue, False) = False Then
                    If bShowValidationMsg = True Then
                        ErrMsg(sMsg, sApp)
                    End If
                End If
            Else
                ' has shown a message on why it should not be saved
                InfoMsg("Problems must be corrected to save Water Haul", sApp)
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors btnDeleteRunTicket_Click for water hauls. A Detached row is discarded through
    ''' CancelEdit with no prompt, and a stored row is deleted only after confirmation.
    ''' </summary>
    Private Sub btnDeleteWaterHaul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteWaterHaul.Click
        Dim drv As DataRowView
        Dim r As DialogResult

        drv = CType(m_bsDailyWaterHauls.Current, DataRowView)
        ' An empty water-haul list has no Current row, so the handler does nothing.
        If drv Is Nothing Then Exit Sub
        If drv.Row.RowState = DataRowState.Detached Then
            Try
                ' The unsaved new haul is dropped from the binding source; it has nothing stored
                ' to delete.
                m_bsDailyWaterHauls.CancelEdit()
            Catch ex As Exception
                ErrMsg(ex, sApp)
            End Try
        Else
            Try
                ' Same confirmation wording and default button as the other daily deletes.
                r = YesNoWarningMsg("Are you sure you want to delete this Water Haul?", sApp, MessageBoxDefaultButton.Button2)
                If r = Windows.Forms.DialogResult.Yes Then
                    prvDeleteDailyWaterHauls()
                End If
            Catch ex As Exception
                ErrMsg(ex, sApp)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Passes the selection change to prvDataGridView_SelectionChanged. That helper receives
    ''' neither the sender nor the event data from this call, so it is not told which grid raised
    ''' the event.
    ''' </summary>
    Private Sub grdWaterHauls_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdWaterHauls.SelectionChanged
        Try
            prvDataGridView_SelectionChanged()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

#End Region

#Region "Daily Status"
    ''' <summary>
    ''' Adds a status row, refreshes the required-field highlighting for it, then disables Add. If
    ''' either call throws, the error is shown and the button stays enabled, because the disabling
    ''' line is skipped.
    ''' </summary>
    Private Sub btnAddStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddStatus.Click
        Try
            prvAddDailyStatus()
            ' Runs after the add, so the highlighting is worked out with the new row already
            ' current.
            prvHighlightRequiredForStatus()
            ' Reached only when both calls above succeeded.
            btnAddStatus.Enabled = False
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Same validate, save, calculate sequence as the other daily Save buttons, here for the status
    ''' row.
    ''' </summary>
    Private Sub btnSaveStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveStatus.Click
        Try
            ' A status that fails validation is not saved, and the info message below is shown
            ' instead.
            bResult = prvValidateDailyStatus()
            If bResult = True Then
                prvSaveDailyStatus()
                ' Same arguments and the same bShowValidationMsg gate as the run-ticket and
                ' water-haul saves.
                If prvCalcAndValidate(sMsg, False, Nothing, DateTime.MinValue, False) = False Then
                    If bShowValidationMsg = True Then
                        ErrMsg(sMsg, sApp)
                    End If
                End If
            Else
                ' has shown a message on why it should not be saved
                InfoMsg("Problems must be corrected to save Status", sApp)
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes or discards the current status row like the other daily Delete buttons, and then
    ''' reruns prvHighlightRequiredForStatus. The highlighting is redone after a cancel or a
    ''' confirmed delete, but not when the user answers No.
    ''' </summary>
    Private Sub btnDeleteStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteStatus.Click
        Dim drv As DataRowView
        Dim r As DialogResult

        drv = CType(m_bsDailyStatus.Current, DataRowView)
        ' With no current status row, neither deletion nor re-highlighting happens.
        If drv Is Nothing Then Exit Sub
        If drv.Row.RowState = DataRowState.Detached Then
            Try
                m_bsDailyStatus.CancelEdit()
                ' Highlighting is refreshed once the discarded row is gone.
                prvHighlightRequiredForStatus()
            Catch ex As Exception
                ErrMsg(ex, sApp)
            End Try
        Else
            Try
                r = YesNoWarningMsg("Are you sure you want to delete this Status?", sApp, MessageBoxDefaultButton.Button2)
                If r = Windows.Forms.DialogResult.Yes Then
                    ' Highlighting is refreshed only after a delete has actually run.
                    prvDeleteDailyStatus()
                    prvHighlightRequiredForStatus()
                End If
            Catch ex As Exception
                ErrMsg(ex, sApp)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handles EditValueChanged of m_txtDailyWellheadDownTime, so
    ''' prvDownTime_EditValueChanged runs each time that editor raises the event, not only when it
    ''' loses focus.
    ''' </summary>
    Private Sub txtDownTime_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_txtDailyWellheadDownTime.EditValueChanged
        Try
            prvDownTime_EditValueChanged()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

#End Region

#Region "Leases"
    ''' <summary>
    ''' Each lease button handler only forwards to its helper and shows any exception through
    ''' ErrMsg.
    ''' </summary>
    Private Sub m_btnAddLease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_btnAddLease.Click
        Try
            prvAddLease_Click()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Save for leases goes straight to prvSaveLease; no validation or calculation step is called
    ''' here, unlike the daily Save buttons.
    ''' </summary>
    Private Sub m_btnSaveLease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_btnSaveLease.Click
        Try
            prvSaveLease()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Any confirmation before deleting is left to prvDeleteLease_Click; this handler does not ask.
    ''' </summary>
    Private Sub m_btnDeleteLease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_btnDeleteLease.Click
        Try
            prvDeleteLease_Click()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

	''' <summary>
	''' Moves to the first lease, then repaints cboLeaseSummary at once so it reflects the new
	''' position. Unlike the add, save and delete lease buttons, the four navigation handlers do not
	''' catch exceptions themselves.
	''' </summary>
	Private Sub btnLeaseFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeaseFirst.Click
        prvFirstLease()
        cboLeaseSummary.Refresh()
    End Sub

    ''' <summary>
    ''' Moves back one lease, then repaints the summary combo.
    ''' </summary>
    Private Sub btnLeaseUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeaseUp.Click
        prvUpLease()
        cboLeaseSummary.Refresh()
    End Sub

    ''' <summary>
    ''' Moves forward one lease, then repaints the summary combo.
    ''' </summary>
    Private Sub btnLeaseDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeaseDown.Click
        prvDownLease()
        cboLeaseSummary.Refresh()
    End Sub

    ''' <summary>
    ''' Moves to the last lease, then repaints the summary combo.
    ''' </summary>
    Private Sub btnLeaseLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeaseLast.Click
        prvLastLease()
        cboLeaseSummary.Refresh()
    End Sub

#End Region

#Region "Contacts"
    ''' <summary>
    ''' Button18 adds a contact. The three contact buttons follow the lease pattern: forward to a
    ''' helper and report any exception.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Try
            prvAddContact()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Button19 saves the current contact through prvSaveContact.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Try
            prvSaveContact()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Button20 deletes through prvDeleteContact; no confirmation is asked in this handler.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Try
            prvDeleteContact()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub
#End Region

#Region "Reports Tab"
    ''' <summary>
    ''' Runs the selected report through RunReport_Click and reports any exception.
    ''' </summary>
    Private Sub btnRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunReport.Click
        Try
            RunReport_Click()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Skips Leases_ItemCheck while bIsCheckingLeases is set; otherwise it passes on the index of
    ''' the item whose check is changing.
    ''' </summary>
    Private Sub m_lstReportLeases_ItemCheck(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles m_lstReportLeases.ItemCheck
        If bIsCheckingLeases Then Exit Sub

        Try
            ' e.Index is the position in m_lstReportLeases of the item being checked or unchecked.
            Leases_ItemCheck(e.Index)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Report type changes are handed to Report_SelectedIndexChanged.
    ''' </summary>
    Private Sub cboReportType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboReportType.SelectedIndexChanged
        Try
            Report_SelectedIndexChanged()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub
#End Region

#Region "DevExpress Numeric TextEdit"
    ''' <summary>
    ''' Selects the whole text when a numeric editor gains focus, so typing replaces the old value
    ''' instead of inserting into it. The cast below requires every control wired to this Enter
    ''' handler to be a DevExpress TextEdit or a subclass; any other control would raise
    ''' InvalidCastException.
    ''' </summary>
    Private Sub DeveloperExpressTextEditNumeric_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_txtDailyGasMeterMcfdFlow.Enter, _
                                                                                                                  m_txtDailyGasMeterCum.Enter, _
                                                                                                                  m_txtDailyGasMeterPriorCum.Enter, _
                                                                                                                  m_txtDailyGasMeterTemperature.Enter, _
                                                                                                                  m_txtDailyGasMeterDifferential.Enter, _
                                                                                                                  m_txtDailyGasMeterLinePressure.Enter, _
                                                                                                                  m_txtDailyTankFtBottom10.Enter, _
                                                                                                                  m_txtDailyTankInchTop10.Enter, _
                                                                                                                  m_txtDailyTankFtTop10.Enter, _
                                                                                                                  m_txtDailyTankInchBottom9.Enter, _
                                                                                                                  m_txtDailyTankFtBottom9.Enter, _
                                                                                                                  m_txtDailyTankInchTop9.Enter, _
                                                                                                                  m_txtDailyTankFtTop9.Enter, _
                                                                                                                  m_txtDailyTankInchBottom8.Enter, _
                                                                                                                  m_txtDailyTankFtBottom8.Enter, _
                                                                                                                  m_txtDailyTankInchTop8.Enter, _
                                                                                                                  m_txtDailyTankFtTop8.Enter, _
                                                                                                                  m_txtDailyWellheadDownTime.Enter, _
                                                                                                                  txtSIHours.Enter, _
                                                                                                                  txtSIPressure.Enter, _
                                                                                                                  txtChokeSize.Enter, _
                                                                                                                  txtCsgPres.Enter, _
                                                                                                                  txtTbgPres.Enter, _
                                                                                                                  txtMeterFactor.Enter, _
                                                                                                                  txtMeterBbls.Enter, _
                                                                                                                  txtMeterReading.Enter, _
                                                                                                                  txtCloseTemp.Enter, _
                                                                                                                  txtOpenTemp.Enter, _
                                                                                                                  txtObservedTemp.Enter, _
                                                                                                                  txtObservedGrav.Enter, _
                                                                                                                  txtBSaw.Enter, _
                                                                                                                  txtBblsOil.Enter, _
                                                                                                                  m_txtRunTicketCloseGaugeInch.Enter, _
                                                                                                                  m_txtRunTicketCloseGaugeFeet.Enter, _
                                                                                                                  m_txtRunTicketOpenGaugeFeet.Enter, _
                                                                                                                  m_txtWaterHaulsOpenGaugeFeet.Enter, _
                                                                                                                  txtBblsWater.Enter, _
                                                                                                                  m_txtWaterHaulsCloseGaugeInch.Enter, _
                                                                                                                  m_txtWaterHaulsCloseGaugeFeet.Enter, _
                                                                                                                  m_txtWaterHaulsOpenGaugeInch.Enter, _
                                                                                                                  txtBeforeTrip.Enter, _
                                                                                                                  txtAfterFlow.Enter, _
                                                                                                                  m_txtSalesTime.Enter, _
                                                                                                                  txtOffTime.Enter, _
                                                                                                                  txtAvgTripTime.Enter, _
                                                                                                                  txtCycleCount.Enter, _
                                                                                                                  txtPlungerCount.Enter, _
                                                                                                                  txtDailyDehydPumpSPM.Enter, _
                                                                                                                  txtDailyDehydAmbientTemp.Enter, _
                                                                                                                  txtDailyDehydReboilerTemp.Enter, _
                                                                                                                  txtDailyDehydStillColTemp.Enter, _
                                                                                                                  txtDailyDehydAccumTemp.Enter, _
                                                                                                                  txtDailyDehydTowerTemp.Enter, _
                                                                                                                  txtDailyDehydTowerPres.Enter, _
                                                                                                                  txtEquipGasMeterDiffRange.Enter, _
                                                                                                                  txtEquipGasMeterLPRange.Enter, _
                                                                                                                  txtEquipGasMeterPatmAdd.Enter, _
                                                                                                                  txtEquipGasMeterTempBase.Enter, _
                                                                                                                  txtEquipGasMeterPresBase.Enter, _
                                                                                                                  txtEquipGasMeterPlateSize.Enter, _
                                                                                                                  txtEquipGasMeterTubeDia.Enter, _
                                                                                                                  txtEquipGasMeterMeterNo.Enter, _
                                                                                                                  txtEquipGasMeterCoefficient.Enter, _
                                                                                                                  txtDailyWaterMeterFactor.Enter, _
                                                                                                                  txtDailyWaterMeterBbls.Enter, _
                                                                                                                  txtDailyWaterMeterReading.Enter, _
                                                                                                                  txtEquipGasMeterMolePercentH2S.Enter, _
                                                                                                                  txtEquipGasMeterMolePercentCO2.Enter, _
                                                                                                                  txtEquipGasMeterMolePercentN2.Enter, _
                                                                                                                  txtEquipGasMeterSpecificGravity.Enter, _
                                                                                                                  txtEquipGasMeterDiff.Enter, _
                                                                                                                  txtEquipGasMeterLinePres.Enter, _
                                                                                                                  txtEquipGasMeterTempAvg.Enter, _
                                                                                                                  txtCondDowntime.Enter, _
                                                                                                                  txtMechDowntime.Enter, _
                                                                                                                  txtCompOilPress.Enter, _
                                                                                                                  txtCompFuel.Enter, _
                                                                                                                  txtCoolerOutletTemp.Enter, _
                                                                                                                  txtDischargeTemp.Enter, _
                                                                                                                  txtInterstageTemp2.Enter, _
                                                                                                                  txtInterstageTemp1.Enter, _
                                                                                                                  txtSuctionTemp.Enter, _
                                                                                                                  txtDischargePres.Enter, _
                                                                                                                  txtInterstagePres2.Enter, _
                                                                                                                  txtInterstagePres1.Enter, _
                                                                                                                  txtSuctionPres.Enter, _
                                                                                                                  txtInletSepPres.Enter, _
                                                                                                                  txtPumpingUnitDriverFuelRate.Enter, _
                                                                                                                  txtPumpingUnitDriverMaxRPM.Enter, _
                                                                                                                  txtPumpingUnitDriverHP.Enter, _
                                                                                                                  txtPumpingUnitTubingSize.Enter, _
                                                                                                                  txtEquipCompressorDriverFuelRate.Enter, _
                                                                                                                  txtEquipCompressorDriverMaxRPM.Enter, _
                                                                                                                  txtEquipCompressorDriverHP.Enter, _
                                                                                                                  txtSubPumpAmperage.Enter, _
                                                                                                                  txtSubPumpHP.Enter, _
                                                                                                                  txtSubPumpRequiredSurfaceVoltage.Enter, _
                                                                                                                  txtSubPumpSettingDepth.Enter, _
                                                                                                                  txtEquipGasMeterBTUFactor.Enter, _
                                                                                                                  txtDailyGasMeterDifferentialRoots.Enter, _
                                                                                                                  txtDailyGasMeterStaticRoots.Enter, _
                                                                                                                  txtDailyPumpingUnitDowntime.Enter, _
                                                                                                                  txtBHP.Enter, _
                                                                                                                  txtGasMeter2Differential.Enter, _
                                                                                                                  txtGasMeter2LinePres.Enter, _
                                                                                                                  txtGasMeter2Rate.Enter, _
                                                                                                                  txtGasMeter3Rate.Enter, _
                                                                                                                  txtGasMeter3Differential.Enter, _
                                                                                                                  txtGasMeter3LinePres.Enter, _
                                                                                                                  txtTktMtrFactor.Enter
        Dim te As DevExpress.XtraEditors.TextEdit

        ' sender is the editor that just received focus. One handler serves the whole list above.
        te = CType(sender, DevExpress.XtraEditors.TextEdit)
        ' Selection is skipped when IsNothing2 reports the text as empty, so entering a blank
        ' editor changes nothing.
        If IsNothing2(te.Text) = False Then
            ' Select(0, Length) marks from the first character to the end; for "12.5" that is all
            ' four characters.
            te.Select(0, te.Text.Length)
        End If
    End Sub

    ''' <summary>
    ''' Filters keystrokes for the same numeric editors. Digits, minus, period, space and backspace
    ''' pass, and every other key is swallowed by setting Handled. The check is per key only, so the
    ''' order and number of signs and points are not checked here; turning the text into a number is
    ''' left to the ParseEditValue handler below.
    ''' </summary>
    Private Sub DeveloperExpressTextEditNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles m_txtDailyGasMeterMcfdFlow.KeyPress, _
                                                                                                                                           m_txtDailyGasMeterCum.KeyPress, _
                                                                                                                                           m_txtDailyGasMeterPriorCum.KeyPress, _
                                                                                                                                           m_txtDailyGasMeterTemperature.KeyPress, _
                                                                                                                                           m_txtDailyGasMeterDifferential.KeyPress, _
                                                                                                                                           m_txtDailyGasMeterLinePressure.KeyPress, _
                                                                                                                                           m_txtDailyTankFtBottom10.KeyPress, _
                                                                                                                                           m_txtDailyTankInchTop10.KeyPress, _
                                                                                                                                           m_txtDailyTankFtTop10.KeyPress, _
                                                                                                                                           m_txtDailyTankInchBottom9.KeyPress, _
                                                                                                                                           m_txtDailyTankFtBottom9.KeyPress, _
                                                                                                                                           m_txtDailyTankInchTop9.KeyPress, _
                                                                                                                                           m_txtDailyTankFtTop9.KeyPress, _
                                                                                                                                           m_txtDailyTankInchBottom8.KeyPress, _
                                                                                                                                           m_txtDailyTankFtBottom8.KeyPress, _
                                                                                                                                           m_txtDailyTankInchTop8.KeyPress, _
                                                                                                                                           m_txtDailyTankFtTop8.KeyPress, _
                                                                                                                                           m_txtDailyWellheadDownTime.KeyPress, _
                                                                                                                                           txtSIHours.KeyPress, _
                                                                                                                                           txtSIPressure.KeyPress, _
                                                                                                                                           txtChokeSize.KeyPress, _
                                                                                                                                           txtCsgPres.KeyPress, _
                                                                                                                                           txtTbgPres.KeyPress, _
                                                                                                                                           txtMeterFactor.KeyPress, _
                                                                                                                                           txtMeterBbls.KeyPress, _
                                                                                                                                           txtMeterReading.KeyPress, _
                                                                                                                                           txtCloseTemp.KeyPress, _
                                                                                                                                           txtOpenTemp.KeyPress, _
                                                                                                                                           txtObservedTemp.KeyPress, _
                                                                                                                                           txtObservedGrav.KeyPress, _
                                                                                                                                           txtBSaw.KeyPress, _
                                                                                                                                           txtBblsOil.KeyPress, _
                                                                                                                                           m_txtRunTicketCloseGaugeInch.KeyPress, _
                                                                                                                                           m_txtRunTicketCloseGaugeFeet.KeyPress, _
                                                                                                                                           m_txtRunTicketOpenGaugeFeet.KeyPress, _
                                                                                                                                           m_txtWaterHaulsOpenGaugeFeet.KeyPress, _
                                                                                                                                           txtBblsWater.KeyPress, _
                                                                                                                                           m_txtWaterHaulsCloseGaugeInch.KeyPress, _
                                                                                                                                           m_txtWaterHaulsCloseGaugeFeet.KeyPress, _
                                                                                                                                           m_txtWaterHaulsOpenGaugeInch.KeyPress, _
                                                                                                                                           txtBeforeTrip.KeyPress, _
                                                                                                                                           txtAfterFlow.KeyPress, _
                                                                                                                                           m_txtSalesTime.KeyPress, _
                                                                                                                                           txtOffTime.KeyPress, _
                                                                                                                                           txtAvgTripTime.KeyPress, _
                                                                                                                                           txtCycleCount.KeyPress, _
                                                                                                                                           txtPlungerCount.KeyPress, _
                                                                                                                                           txtDailyDehydPumpSPM.KeyPress, _
                                                                                                                                           txtDailyDehydAmbientTemp.KeyPress, _
                                                                                                                                           txtDailyDehydReboilerTemp.KeyPress, _
                                                                                                                                           txtDailyDehydStillColTemp.KeyPress, _
                                                                                                                                           txtDailyDehydAccumTemp.KeyPress, _
                                                                                                                                           txtDailyDehydTowerTemp.KeyPress, _
                                                                                                                                           txtDailyDehydTowerPres.KeyPress, _
                                                                                                                                           txtEquipGasMeterDiffRange.KeyPress, _
                                                                                                                                           txtEquipGasMeterLPRange.KeyPress, _
                                                                                                                                           txtEquipGasMeterPatmAdd.KeyPress, _
                                                                                                                                           txtEquipGasMeterTempBase.KeyPress, _
                                                                                                                                           txtEquipGasMeterPresBase.KeyPress, _
                                                                                                                                           txtEquipGasMeterPlateSize.KeyPress, _
                                                                                                                                           txtEquipGasMeterTubeDia.KeyPress, _
                                                                                                                                           txtEquipGasMeterMeterNo.KeyPress, _
                                                                                                                                           txtEquipGasMeterCoefficient.KeyPress, _
                                                                                                                                           txtDailyWaterMeterFactor.KeyPress, _
                                                                                                                                           txtDailyWaterMeterBbls.KeyPress, _
                                                                                                                                           txtDailyWaterMeterReading.KeyPress, _
                                                                                                                                           txtEquipGasMeterMolePercentH2S.KeyPress, _
                                                                                                                                           txtEquipGasMeterMolePercentCO2.KeyPress, _
                                                                                                                                           txtEquipGasMeterMolePercentN2.KeyPress, _
                                                                                                                                           txtEquipGasMeterSpecificGravity.KeyPress, _
                                                                                                                                           txtEquipGasMeterDiff.KeyPress, _
                                                                                                                                           txtEquipGasMeterLinePres.KeyPress, _
                                                                                                                                           txtEquipGasMeterTempAvg.KeyPress, _
                                                                                                                                           txtCondDowntime.KeyPress, _
                                                                                                                                           txtMechDowntime.KeyPress, _
                                                                                                                                           txtCompOilPress.KeyPress, _
                                                                                                                                           txtCompFuel.KeyPress, _
                                                                                                                                           txtCoolerOutletTemp.KeyPress, _
                                                                                                                                           txtDischargeTemp.KeyPress, _
                                                                                                                                           txtInterstageTemp2.KeyPress, _
                                                                                                                                           txtInterstageTemp1.KeyPress, _
                                                                                                                                           txtSuctionTemp.KeyPress, _
                                                                                                                                           txtDischargePres.KeyPress, _
                                                                                                                                           txtInterstagePres2.KeyPress, _
                                                                                                                                           txtInterstagePres1.KeyPress, _
                                                                                                                                           txtSuctionPres.KeyPress, _
                                                                                                                                           txtInletSepPres.KeyPress, _
                                                                                                                                           txtPumpingUnitDriverFuelRate.KeyPress, _
                                                                                                                                           txtPumpingUnitDriverMaxRPM.KeyPress, _
                                                                                                                                           txtPumpingUnitDriverHP.KeyPress, _
                                                                                                                                           txtPumpingUnitTubingSize.KeyPress, _
                                                                                                                                           txtEquipCompressorDriverFuelRate.KeyPress, _
                                                                                                                                           txtEquipCompressorDriverMaxRPM.KeyPress, _
                                                                                                                                           txtEquipCompressorDriverHP.KeyPress, _
                                                                                                                                           txtSubPumpAmperage.KeyPress, _
                                                                                                                                           txtSubPumpHP.KeyPress, _
                                                                                                                                           txtSubPumpRequiredSurfaceVoltage.KeyPress, _
                                                                                                                                           txtSubPumpSettingDepth.KeyPress, _
                                                                                                                                           txtEquipGasMeterBTUFactor.KeyPress, _
                                                                                                                                           txtDailyGasMeterDifferentialRoots.KeyPress, _
                                                                                                                                           txtDailyGasMeterStaticRoots.KeyPress, _
                                                                                                                                           txtDailyPumpingUnitDowntime.KeyPress, _
                                                                                                                                           txtBHP.KeyPress, _
                                                                                                                                           txtGasMeter2Differential.KeyPress, _
                                                                                                                                           txtGasMeter2LinePres.KeyPress, _
                                                                                                                                           txtGasMeter2Rate.KeyPress, _
                                                                                                                                           txtGasMeter3Rate.KeyPress, _
                                                                                                                                           txtGasMeter3Differential.KeyPress, _
                                                                                                                                           txtGasMeter3LinePres.KeyPress, _
                                                                                                                                           txtTktMtrFactor.KeyPress
        ' InStr returns the 1-based position of the typed character in the allowed set, or 0 when
        ' it is absent, and any nonzero position counts as True. For "7" it returns 8 and the key
        ' passes; for "x" it returns 0 and the next check runs.
        If InStr("0123456789-. ", e.KeyChar) Then Exit Sub
        ' Character code 8 is backspace. It must get through so the user can erase digits.
        If Asc(e.KeyChar) = 8 Then Exit Sub
        ' Any other key, such as letters or commas, is marked handled, so the editor does not
        ' insert it.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Converts the text typed into a numeric editor into the value the editor stores. Empty text
    ''' becomes DBNull, so a cleared field writes a database null rather than zero or an empty
    ''' string. Other string input is converted to Single. If that conversion throws, the exception
    ''' is swallowed and the original string stays in e.Value. Only the empty case sets Handled.
    ''' </summary>
    Private Sub DeveloperExpressTextEditNumeric_ParseEditValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ConvertEditValueEventArgs) Handles m_txtDailyGasMeterMcfdFlow.ParseEditValue, _
                                                                                                                                                                     m_txtDailyGasMeterCum.ParseEditValue, _
                                                                                                                                                                     m_txtDailyGasMeterPriorCum.ParseEditValue, _
                                                                                                                                                                     m_txtDailyGasMeterTemperature.ParseEditValue, _
                                                                                                                                                                     m_txtDailyGasMeterDifferential.ParseEditValue, _
                                                                                                                                                                     m_txtDailyGasMeterLinePressure.ParseEditValue, _
                                                                                                                                                                     m_txtDailyTankFtBottom10.ParseEditValue, _
                                                                                                                                                                     m_txtDailyTankInchTop10.ParseEditValue, _
                                                                                                                                                                     m_txtDailyTankFtTop10.ParseEditValue, _
                                                                                                                                                                     m_txtDailyTankInchBottom9.ParseEditValue, _
                                                                                                                                                                     m_txtDailyTankFtBottom9.ParseEditValue, _
                                                                                                                                                                     m_txtDailyTankInchTop9.ParseEditValue, _
                                                                                                                                                                     m_txtDailyTankFtTop9.ParseEditValue, _
                                                                                                                                                                     m_txtDailyTankInchBottom8.ParseEditValue, _
                                                                                                                                                                     m_txtDailyTankFtBottom8.ParseEditValue, _
                                                                                                                                                                     m_txtDailyTankInchTop8.ParseEditValue, _
                                                                                                                                                                     m_txtDailyTankFtTop8.ParseEditValue, _
                                                                                                                                                                     m_txtDailyWellheadDownTime.ParseEditValue, _
                                                                                                                                                                     txtSIHours.ParseEditValue, _
                                                                                                                                                                     txtSIPressure.ParseEditValue, _
                                                                                                                                                                     txtChokeSize.ParseEditValue, _
                                                                                                                                                                     txtCsgPres.ParseEditValue, _
                                                                                                                                                                     txtTbgPres.ParseEditValue, _
                                                                                                                                                                     txtMeterFactor.ParseEditValue, _
                                                                                                                                                                     txtMeterBbls.ParseEditValue, _
                                                                                                                                                                     txtMeterReading.ParseEditValue, _
                                                                                                                                                                     txtCloseTemp.ParseEditValue, _
                                                                                                                                                                     txtOpenTemp.ParseEditValue, _
                                                                                                                                                                     txtObservedTemp.ParseEditValue, _
                                                                                                                                                                     txtObservedGrav.ParseEditValue, _
                                                                                                                                                                     txtBSaw.ParseEditValue, _
                                                                                                                                                                     txtBblsOil.ParseEditValue, _
                                                                                                                                                                     m_txtRunTicketCloseGaugeInch.ParseEditValue, _
                                                                                                                                                                     m_txtRunTicketCloseGaugeFeet.ParseEditValue, _
                                                                                                                                                                     m_txtRunTicketOpenGaugeFeet.ParseEditValue, _
                                                                                                                                                                     m_txtWaterHaulsOpenGaugeFeet.ParseEditValue, _
                                                                                                                                                                     txtBblsWater.ParseEditValue, _
                                                                                                                                                                     m_txtWaterHaulsCloseGaugeInch.ParseEditValue, _
                                                                                                                                                                     m_txtWaterHaulsCloseGaugeFeet.ParseEditValue, _
                                                                                                                                                                     m_txtWaterHaulsOpenGaugeInch.ParseEditValue, _
                                                                                                                                                                     txtBeforeTrip.ParseEditValue, _
                                                                                                                                                                     txtAfterFlow.ParseEditValue, _
                                                                                                                                                                     m_txtSalesTime.ParseEditValue, _
                                                                                                                                                                     txtOffTime.ParseEditValue, _
                                                                                                                                                                     txtAvgTripTime.ParseEditValue, _
                                                                                                                                                                     txtCycleCount.ParseEditValue, _
                                                                                                                                                                     txtPlungerCount.ParseEditValue, _
                                                                                                                                                                     txtDailyDehydPumpSPM.ParseEditValue, _
                                                                                                                                                                     txtDailyDehydAmbientTemp.ParseEditValue, _
                                                                                                                                                                     txtDailyDehydReboilerTemp.ParseEditValue, _
                                                                                                                                                                     txtDailyDehydStillColTemp.ParseEditValue, _
                                                                                                                                                                     txtDailyDehydAccumTemp.ParseEditValue, _
                                                                                                                                                                     txtDailyDehydTowerTemp.ParseEditValue, _
                                                                                                                                                                     txtDailyDehydTowerPres.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterDiffRange.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterLPRange.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterPatmAdd.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterTempBase.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterPresBase.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterPlateSize.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterTubeDia.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterMeterNo.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterCoefficient.ParseEditValue, _
                                                                                                                                                                     txtDailyWaterMeterFactor.ParseEditValue, _
                                                                                                                                                                     txtDailyWaterMeterBbls.ParseEditValue, _
                                                                                                                                                                     txtDailyWaterMeterReading.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterMolePercentH2S.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterMolePercentCO2.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterMolePercentN2.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterSpecificGravity.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterDiff.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterLinePres.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterTempAvg.ParseEditValue, _
                                                                                                                                                                     txtCondDowntime.ParseEditValue, _
                                                                                                                                                                     txtMechDowntime.ParseEditValue, _
                                                                                                                                                                     txtCompOilPress.ParseEditValue, _
                                                                                                                                                                     txtCompFuel.ParseEditValue, _
                                                                                                                                                                     txtCoolerOutletTemp.ParseEditValue, _
                                                                                                                                                                     txtDischargeTemp.ParseEditValue, _
                                                                                                                                                                     txtInterstageTemp2.ParseEditValue, _
                                                                                                                                                                     txtInterstageTemp1.ParseEditValue, _
                                                                                                                                                                     txtSuctionTemp.ParseEditValue, _
                                                                                                                                                                     txtDischargePres.ParseEditValue, _
                                                                                                                                                                     txtInterstagePres2.ParseEditValue, _
                                                                                                                                                                     txtInterstagePres1.ParseEditValue, _
                                                                                                                                                                     txtSuctionPres.ParseEditValue, _
                                                                                                                                                                     txtInletSepPres.ParseEditValue, _
                                                                                                                                                                     txtPumpingUnitDriverFuelRate.ParseEditValue, _
                                                                                                                                                                     txtPumpingUnitDriverMaxRPM.ParseEditValue, _
                                                                                                                                                                     txtPumpingUnitDriverHP.ParseEditValue, _
                                                                                                                                                                     txtPumpingUnitTubingSize.ParseEditValue, _
                                                                                                                                                                     txtEquipCompressorDriverFuelRate.ParseEditValue, _
                                                                                                                                                                     txtEquipCompressorDriverMaxRPM.ParseEditValue, _
                                                                                                                                                                     txtEquipCompressorDriverHP.ParseEditValue, _
                                                                                                                                                                     txtSubPumpAmperage.ParseEditValue, _
                                                                                                                                                                     txtSubPumpHP.ParseEditValue, _
                                                                                                                                                                     txtSubPumpRequiredSurfaceVoltage.ParseEditValue, _
                                                                                                                                                                     txtSubPumpSettingDepth.ParseEditValue, _
                                                                                                                                                                     txtEquipGasMeterBTUFactor.ParseEditValue, _
                                                                                                                                                                     txtDailyGasMeterDifferentialRoots.ParseEditValue, _
                                                                                                                                                                     txtDailyGasMeterStaticRoots.ParseEditValue, _
                                                                                                                                                                     txtDailyPumpingUnitDowntime.ParseEditValue, _
                                                                                                                                                                     txtBHP.ParseEditValue, _
                                                                                                                                                                     txtGasMeter2Differential.ParseEditValue, _
                                                                                                                                                                     txtGasMeter2LinePres.ParseEditValue, _
                                                                                                                                                                     txtGasMeter2Rate.ParseEditValue, _
                                                                                                                                                                     txtGasMeter3Rate.ParseEditValue, _
                                                                                                                                                                     txtGasMeter3Differential.ParseEditValue, _
                                                                                                                                                                     txtGasMeter3LinePres.ParseEditValue, _
                                                                                                                                                                     txtTktMtrFactor.ParseEditValue
        Dim te As DevExpress.XtraEditors.Controls.ConvertEditValueEventArgs

        ' te is the same event-args object as e under a second name, so setting te.Value changes
        ' e.Value.
        te = e
        ' we're just going to allow an empty string
        If String.IsNullOrEmpty(te.Value.ToString()) = True Then
            ' DBNull.Value, not Nothing, is what a DataRow column holds when it is null, so a
            ' bound column accepts it directly.
            te.Value = DBNull.Value
            ' Marks the value as final so the editor uses the DBNull supplied here.
            e.Handled = True
        Else
            ' Values that are not strings, such as a number already set on the editor, are left as
            ' they are.
            If TypeOf (te.Value) Is String Then
                Try
                    ' Convert.ToSingle parses with the current culture: "12.5" becomes 12.5, while
                    ' "-", "." or "1.2.3" throw FormatException and keep their text, because the
                    ' catch below is empty.
                    te.Value = Convert.ToSingle(te.Value)
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub
#End Region

#Region "Top Menus"
    ''' <summary>
    ''' Opens the options menu anchored to btnOptions. The point (-125, 30) is in the button's
    ''' client coordinates, so the menu appears 125 pixels left of the button's left edge and 30
    ''' pixels below its top.
    ''' </summary>
    Private Sub btnOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptions.Click
        cmOptions.Show(btnOptions, -125, 30)
    End Sub

    ''' <summary>
    ''' Property number changes are handled entirely by prvChangePropertyNumber; nothing is saved
    ''' here beforehand.
    ''' </summary>
    Private Sub tsChangePropertyNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsChangePropertyNumber.Click
        prvChangePropertyNumber()
    End Sub

    ''' <summary>
    ''' Changes the pumper number and restarts the program on the renamed data file. After OK, the
    ''' new number goes into the current pumper row and is saved, a name of the form
    ''' CompanyName_NNNN.sdf is built, and WinPumperPal.exe is started with a ChangeRouteName
    ''' argument before Application.Exit. Cancelling leaves everything as it was, apart from the
    ''' save and reload already done.
    ''' </summary>
    Private Sub tsChangePumperNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsChangePumperNumber.Click
        Dim sNewFileSpec As String, dfrm As dfrmChangePumperNumber, drCompany As DSWinPumperPal.CompanyRow, sCompanyName As String

        ' Pending edits are saved first, because a confirmed change ends this instance without
        ' another chance to save.
        prvSaveAll()

        dfrm = New dfrmChangePumperNumber

        ' prvLoadPumper runs on the dataset's Pumper table before the current number is read for
        ' the dialog.
        prvLoadPumper(m_dsWinPumperPal.Pumper)
        drCompany = prvGetCurrentCompanyRow()
        ' The company name is captured before the dialog, because it forms the first part of the
        ' new file name.
        sCompanyName = drCompany.CompanyName

        ' The dialog starts from the number currently stored, so the user sees what is being
        ' replaced.
        dfrm.CurrentPumperNumber = prvGetCurrentPumperNo()

        If dfrm.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Current is used late-bound here, and its indexer sets the PumperNo column of the
            ' current DataRowView.
            m_bsPumper.Current("PumperNo") = dfrm.NewPumperNumber
            ' The new number is stored before the restart, so the next instance finds it in the
            ' data.
            prvSavePumper()

            ' {1:0000} pads a numeric pumper number to four digits: company "North" with number 7
            ' gives "North_0007.sdf", and 12345 keeps all five digits.
            sNewFileSpec = String.Format("{0}_{1:0000}.sdf", sCompanyName, dfrm.NewPumperNumber)
            ' Double quotes are stripped from the file spec so they cannot end the quoted value
            ' early; the argument reads ChangeRouteName="North_0007.sdf". The result goes into
            ' bResult, but it is not checked before exiting.
            bResult = Run(sAppFolder & "WinPumperPal.exe", "ChangeRouteName=""" & sNewFileSpec.Replace("""", "") & """")
            ' Application.Exit closes this instance whatever Run returned.
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Renames the company the same way the pumper number is changed: save everything, show the
    ''' dialog with the current name, store and save the new name, then start a new instance on
    ''' CompanyName_NNNN.sdf and exit.
    ''' </summary>
    Private Sub tsChangeCompanyName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsChangeCompanyName.Click
        Dim sNewFileSpec As String, dfrm As dfrmChangeCompanyName, iPumperNumber As Integer
        Dim drCompany As DSWinPumperPal.CompanyRow

        prvSaveAll()

        dfrm = New dfrmChangeCompanyName

        ' The pumper number is read before the company table is reloaded and kept as an Integer,
        ' so the {1:0000} format below pads it.
        iPumperNumber = CType(prvGetCurrentPumperNo, Integer)
        ' prvLoadCompany runs on the dataset's Company table before the current name is taken for
        ' the dialog.
        prvLoadCompany(m_dsWinPumperPal.Company)
        drCompany = prvGetCurrentCompanyRow()

        dfrm.CurrentCompanyName = drCompany.CompanyName

        If dfrm.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The new name goes into the current company row before prvSaveCompany stores it.
            m_bsCompany.Current("CompanyName") = dfrm.NewCompanyName
            prvSaveCompany()

            ' Here the new name and the kept number build the file name: name "East" with pumper
            ' 42 gives "East_0042.sdf".
            sNewFileSpec = String.Format("{0}_{1:0000}.sdf", dfrm.NewCompanyName, iPumperNumber)
            ' Same restart as the pumper rename, with quotes stripped from the spec and the
            ' current instance closed right after.
            bResult = Run(sAppFolder & "WinPumperPal.exe", "ChangeRouteName=""" & sNewFileSpec.Replace("""", "") & """")
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Checking for updates is handled entirely by prvCheckForUpdates.
    ''' </summary>
    Private Sub tsCheckForUpdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsCheckForUpdates.Click
        prvCheckForUpdates()
    End Sub

    ''' <summary>
    ''' Compacts the data file through a new SqlDBCE opened on sConnString. sMsg is shown as
    ''' information on success or as an error on failure, and then that connection is closed.
    ''' </summary>
    Private Sub tsDatabaseMaintenance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDatabaseMaintenance.Click
        Dim db As SqlDBCE

        db = New SqlDBCE(sConnString)
        ' The True or False result decides which kind of message box presents sMsg.
        bResult = db.CompactDatabase(m_sDataFileSpec, sMsg)
        If bResult = True Then
            InfoMsg(sMsg, sApp)
        Else
            ErrMsg(sMsg, sApp)
        End If
        ' Closes only the connection created for the compaction, after the message has been shown.
        db.CloseConnection()
    End Sub

    ''' <summary>
    ''' Sending the route is left to prvSendRoute; no save is made here first.
    ''' </summary>
    Private Sub tsSendRoute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsSendRoute.Click
        prvSendRoute()
    End Sub

    ''' <summary>
    ''' Saves and backs up before a route is retrieved. A failure in either step is reported but
    ''' does not stop prvRetrieveRoute.
    ''' </summary>
    Private Sub tsRetrieveRoute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsRetrieveRoute.Click
        Try
            prvSaveAll()
            ' Same backup call and arguments as the Backup menu item, with the number of kept
            ' backups taken from iBackupsToRetain.
            prvBackup(sLastRoute, sBackupFolder, True, sTemp, iBackupsToRetain)
        Catch ex As Exception
            ErrMsg("An Error occurred saving data. " & ex.Message, "")
        End Try

        ' Runs even when the save or backup above failed.
        prvRetrieveRoute()
    End Sub

    ''' <summary>
    ''' Saves pending data before switching routes. A save error is shown, and the route change
    ''' still goes ahead.
    ''' </summary>
    Private Sub tsChangeRoute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsChangeRoute.Click
        Try
            prvSaveAll()
        Catch ex As Exception
            ErrMsg("An Error occurred saving data. " & ex.Message, "")
        End Try

        ' Reached whether or not the save succeeded.
        prvChangeRoute()
    End Sub

    ''' <summary>
    ''' Runs only when bDB is True. It saves pending edits, fills a new report dataset through
    ''' FillAll and passes that table to the transfer dialog. After the dialog closes, whatever its
    ''' result, prvLoadAll reloads the form's data and the lease combo is repainted.
    ''' </summary>
    Private Sub tsTransferLeases_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsTransferLeases.Click
        Dim ds As DSWinPumperPalReports, taLeases As DSWinPumperPalReportsTableAdapters.ReportLeaseLookupTableAdapter

        If bDB Then
            Try
                prvSaveAll()
            Catch ex As Exception
                ' A failed save is reported, and the transfer dialog still opens.
                ErrMsg("An Error occurred saving data. " & ex.Message, "")
            End Try

            taLeases = New DSWinPumperPalReportsTableAdapters.ReportLeaseLookupTableAdapter
            ' The adapter is pointed at sConnString, so it reads the database this form is using.
            taLeases.Connection.ConnectionString = sConnString

            ds = New DSWinPumperPalReports
            ds.ReportLeaseLookup.Clear()
            ' The lease lookup table is filled before the dialog opens, so the dialog starts with
            ' the loaded list.
            taLeases.FillAll(ds.ReportLeaseLookup)

            ' dfrmTransferLeases is used through its default form instance. Its DtReportLeases
            ' property receives the filled table before the modal dialog opens.
            dfrmTransferLeases.DtReportLeases = ds.ReportLeaseLookup
            dfrmTransferLeases.ShowDialog()

            ' Reloads everything after the dialog closes, so the form shows the lease data as it
            ' now stands.
            prvLoadAll()
            cboLeaseSummary.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Route creation is delegated to prvCreateRoute, and any exception is reported.
    ''' </summary>
    Private Sub tsCreateRoute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsCreateRoute.Click
        Try
            prvCreateRoute()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub tsTechnicalSupportInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsTechnicalSupportInfo.Click
        dfrmTechSupport.ShowDialog()
    End Sub

    ''' <summary>
    ''' Starts CERemoteSupport.exe from the application folder; Run's result is ignored.
    ''' </summary>
    Private Sub tsRemoteSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsRemoteSupport.Click
        Run(sAppFolder & "CERemoteSupport.exe")
    End Sub

    ''' <summary>
    ''' Opens the settings dialog with the current company name preset through CompanyName_. Nothing
    ''' is read back from the dialog afterwards.
    ''' </summary>
    Private Sub tsSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsSettings.Click
        Dim dfrm As dfrmSettings, drCompany As DSWinPumperPal.CompanyRow

        dfrm = New dfrmSettings
        drCompany = prvGetCurrentCompanyRow()
        dfrm.CompanyName_ = drCompany.CompanyName
        dfrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the help file at its keyboardshortcuts.htm topic.
    ''' </summary>
    Private Sub tsShortcutKeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsShortcutKeys.Click
        Help.ShowHelp(Me, sHelpFileSpec, HelpNavigator.Topic, "keyboardshortcuts.htm")
    End Sub

    Private Sub tsHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsHelp.Click
        ' Opens the same help file at its table of contents.
        Help.ShowHelp(Me, sHelpFileSpec, HelpNavigator.TableOfContents)
    End Sub

    ''' <summary>
    ''' Fills the about box with fixed text. Strings such as %product% and %version% are literal
    ''' placeholders, and this method passes them through unchanged.
    ''' </summary>
    Private Sub tsAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsAbout.Click
        Dim sMoreInfo As String = ""

        sMoreInfo &= "%product% is %copyright%, %trademark%"
        sMoreInfo &= Environment.NewLine
        sMoreInfo &= Environment.NewLine
        sMoreInfo &= "http://vendor.example" & Environment.NewLine
        sMoreInfo &= "mailto:support@vendor.example?subject=technical_support" & Environment.NewLine
        Dim dlg As New dfrmAboutBox
        dlg.AppTitle = "%title%"
        dlg.AppDescription = "%description%"
        dlg.AppVersion = "Version %version%"
        dlg.AppCopyright = "Copyright © %year%, %company%"
        dlg.AppMoreInfo = sMoreInfo
        ' Turns on the about box's details button.
        dlg.AppDetailsButton = True
        ' Shown modally with this form as owner, so the main form is blocked until the box closes.
        dlg.ShowDialog(Me)
        ' Drops the reference once the modal dialog has closed.
        dlg = Nothing
    End Sub

    ''' <summary>
    ''' Runs the same prvBackup call as the retrieve-route path and reports the outcome. Success and
    ''' failure both use InfoMsg rather than ErrMsg.
    ''' </summary>
    Private Sub tsBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBackup.Click
        If prvBackup(sLastRoute, sBackupFolder, True, sTemp, iBackupsToRetain) = True Then
            InfoMsg("Backup Successful", sApp)
        Else
            InfoMsg("Backup Failed", sApp)
        End If
    End Sub
#End Region

#Region "Validation"
    ''' <summary>
    ''' Marks the water-haul tank combo as required through the error provider, or clears the mark
    ''' once text is present. e.Cancel is not set, so focus can still leave an empty box; here the
    ''' mark is only a visual cue.
    ''' </summary>
    Private Sub cboWaterHaulTankNumber_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboWaterHaulTankNumber.Validating
        If String.IsNullOrEmpty(cboWaterHaulTankNumber.Text) Then
            ' The message appears next to the combo while its text is empty.
            m_dxErrorProvider.SetError(cboWaterHaulTankNumber, "Tank No required")
        Else
            ' Passing Nothing clears any earlier error for the control.
            m_dxErrorProvider.SetError(cboWaterHaulTankNumber, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Same required-field marking for the water-haul ticket number; focus may still leave the box
    ''' while it is empty.
    ''' </summary>
    Private Sub txtTicketNoWaterHaul_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTicketNoWaterHaul.Validating
        If String.IsNullOrEmpty(txtTicketNoWaterHaul.Text) Then
            m_dxErrorProvider.SetError(txtTicketNoWaterHaul, "Ticket No required")
        Else
            m_dxErrorProvider.SetError(txtTicketNoWaterHaul, Nothing)
        End If
    End Sub
#End Region

#Region "Calculations"
    ''' <summary>
    ''' Recomputes the water barrels whenever focus leaves one of the four open or close gauge
    ''' editors. Each gauge is built from its feet and inch boxes by prvGetGaugeValues, and the
    ''' calculation runs only when both gauges come back non-empty, so leaving one box of a
    ''' half-filled gauge changes nothing. The tank number comes from the combo text, and the ticket
    ''' type from the selected value of cboWaterTicketType.
    ''' </summary>
    Private Sub WaterHaulsCalcBbls(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_txtWaterHaulsOpenGaugeFeet.Leave, _
                                                                                                 m_txtWaterHaulsCloseGaugeInch.Leave, _
                                                                                                 m_txtWaterHaulsCloseGaugeFeet.Leave, _
                                                                                                 m_txtWaterHaulsOpenGaugeInch.Leave
        ' This sMsg is a local variable, so the calculation's message does not touch the sMsg used
        ' by the Save handlers.
        Dim sCloseGauge As String, sOpenGauge As String, sTicketType As String, dRun As Double, sMsg As String

        ' With no selection, SelectedValue is Nothing and is passed on as such.
        sTicketType = CType(cboWaterTicketType.SelectedValue, String)
        ' Starts empty, so a message can only come from the calculation.
        sMsg = ""

        ' get open gauge
        sOpenGauge = prvGetGaugeValues(m_txtWaterHaulsOpenGaugeFeet.Text, m_txtWaterHaulsOpenGaugeInch.Text)

        ' get close gauge
        sCloseGauge = prvGetGaugeValues(m_txtWaterHaulsCloseGaugeFeet.Text, m_txtWaterHaulsCloseGaugeInch.Text)

        ' if enough data
        If String.IsNullOrEmpty(sOpenGauge) = False And String.IsNullOrEmpty(sCloseGauge) = False Then
            ' Val reads the leading number from the tank combo text: "3" gives 3, "12A" gives 12,
            ' and an empty box gives 0, which CType then turns into an Integer. dRun and sMsg are
            ' read only after the call returns.
            bResult = prvCalcOilRunOrWaterHaul(CType(Val(cboWaterHaulTankNumber.Text), Integer), sTicketType, sOpenGauge, sCloseGauge, dRun, sMsg)
            ' The result is written only when the calculation succeeds, so a failed calculation
            ' leaves the field as it was. Format "0.0" keeps one decimal, so 12.34 shows
            ' as "12.3".
            If bResult = False Then
                ' A failed calculation shows sMsg as an error.
                ErrMsg(sMsg, sApp)
            Else
                txtBblsWater.Text = Format(dRun, "0.0")
            End If
        End If
    End Sub
#End Region

End Class
