' Event handlers on the main form react to clicks and edits. They switch the lease list to wells,
' refresh required-field highlighting, compute oil meter barrels, run the autofill dialog, and lay
' out and fill the report lease selection area. Several handlers share form-level state: the
' current property number, lease name and producing method read back from m_bsLeaseSummary, the
' active-menu flags and bReportAdvancedLeaseSelection. The report controls form a chain:
' cboReportBy picks a selection mode and fills cboReportByList or the lease checklist,
' cboReportByList then checks the members of a saved group, and the save and delete buttons
' rewrite the Group table and repopulate that combo. The report and group handlers catch
' exceptions and show them with ErrMsg.
Imports OneWayX

Imports System.Math
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Imports DevExpress.XtraGrid.Views.Grid
Imports DevComponents.DotNetBar
Imports DevExpress.XtraPrinting
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal.Calculation
Imports DevExpress.Utils

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form


    '---------------event handlers-----------------
    Private Sub btnAllWells_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllWells.Click

        '----save data first
        prvSaveLease()

        ' The lease is saved first so switching lists loses no edits. When the equipment or lease
        ' menu is active, the load includes inactive wells through LeaseLoadOptions.WellsWithINA.
        ' The True branch reads Rows(0), so it relies on the load having produced at least one
        ' row. The False branch tells the user the route has no wells.
        If prvLoadLeasesOrWells(If(m_bIsEquipmentMenuActive Or m_bIsLeaseMenuActive, LeaseLoadOptions.WellsWithINA, LeaseLoadOptions.Wells), "", "") Then
            ' Selecting the first row moves cboLeaseSummary. The property number, lease name and
            ' producing method are then read back from the selection and its binding source, so
            ' the form-level copies match what is shown.
            cboLeaseSummary.EditValue = m_dsWinPumperPal.Lease.Rows(0).Item("PropertyNumber")
            m_sPropertyNumber = prvGetSelectedLeaseValue()
            ' Concatenating with an empty string turns a DBNull lease name into an empty string
            ' instead of raising an error.
            m_sLeaseName = m_bsLeaseSummary.Current("LeaseName") & ""
            m_sProdMethLT = Util.MNStr(m_bsLeaseSummary.Current("ProducingMethod"))
            ' The list now shows wells, so the same button becomes the way back to leases and the
            ' label is renamed. Update repaints the label at once instead of waiting for the next
            ' paint cycle.
            btnLeasesOrWells.Text = "Leases"
            lblLeaseOrWell.Text = "Well:"
            lblLeaseOrWell.Update()
            btnLeasesOrWells.Enabled = True
            ' On the daily screen, the newly selected well is recalculated and validated at once.
            ' The message is shown only when validation fails and bShowValidationMsg is set.
            If m_bIsDailyMenuActive Then
                'validate changes
                If Not prvCalcAndValidate(sMsg, False, Nothing, Date.MinValue, False) And bShowValidationMsg Then
                    ' sMsg carries the validation text produced by prvCalcAndValidate.
                    ErrMsg(sMsg, sApp)
                End If
            End If
        Else
            InfoMsg("There are no wells in this route", "")
        End If

    End Sub

    ''' <summary>
    ''' Highlighting is refreshed only when a current daily status row exists. When
    ''' prvGetCurrentDailyStatusRow returns Nothing, the handler does nothing.
    ''' </summary>
    Private Sub gvStatus_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvStatus.FocusedRowChanged
        Dim dr As DSWinPumperPal.DailyStatusRow

        dr = prvGetCurrentDailyStatusRow()
        If Not (dr Is Nothing) Then
            prvHighlightRequiredForStatus()
        End If


    End Sub
    ''' <summary>
    ''' A changed status selection can change which status fields are required, so the highlighting
    ''' is recomputed.
    ''' </summary>
    Private Sub cboStatusStatus_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStatusStatus.SelectedValueChanged
        prvHighlightRequiredForStatus()
    End Sub

    ''' <summary>
    ''' This is the wellhead counterpart of the status handler above: a new status value
    ''' re-evaluates which wellhead fields are highlighted as required.
    ''' </summary>
    Private Sub cboStatus_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedValueChanged
        prvHighlightRequiredForWellhead()

    End Sub


    Private Sub tsAutomaticAutofill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsAutomaticAutofill.Click

        Dim dtReportLeases As DSWinPumperPalReports
        Dim tableAdapter As DSWinPumperPalReportsTableAdapters.ReportLeaseLookupTableAdapter

        ' Autofill is skipped entirely when bDB is False.
        If Not bDB Then Exit Sub
        prvSaveAll()
        ' A fresh typed dataset is filled with the report lease lookup on every click and handed
        ' to the autofill dialog as its lease list.
        tableAdapter = New DSWinPumperPalReportsTableAdapters.ReportLeaseLookupTableAdapter
        tableAdapter.Connection.ConnectionString = sConnString
        dtReportLeases = New DSWinPumperPalReports
        dtReportLeases.ReportLeaseLookup.Clear()
        tableAdapter.Fill(dtReportLeases.ReportLeaseLookup)

        dfrmAutoFill.DtReportLeases = dtReportLeases.ReportLeaseLookup
        r = dfrmAutoFill.ShowDialog()
        ' The reload runs whatever the dialog result r is. The first lease is reselected only when
        ' the Lease table has rows, so an empty result leaves the selection state untouched.
        prvLoadAll()
        If m_dsWinPumperPal.Lease.Count > 0 Then
            cboLeaseSummary.EditValue = m_dsWinPumperPal.Lease.Rows(0).Item("PropertyNumber")
            m_sPropertyNumber = prvGetSelectedLeaseValue()
            m_sLeaseName = m_bsLeaseSummary.Current("LeaseName") & ""
            m_sProdMethLT = Util.MNStr(m_bsLeaseSummary.Current("ProducingMethod"))
        End If

        ' The daily view and the Leases/Wells button are refreshed last, after the new selection
        ' is in place.
        prvDailySelected()
        prvBtnLeasesOrWellsEnable()

    End Sub

    Private Sub dtpReportMonth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpReportMonth.Validating

        ' The report month is rejected when its last day is still ahead of today. For example,
        ' picking the current month when today is mid-month gives an end-of-month date later than
        ' today. The picker is then reset to the previous month via GetPrevMonth. Cancel is not
        ' set, so focus may still leave the control.
        If Util.GetEndOfMonth(dtpReportMonth.Value) > dtmNow.Date Then
            ErrMsg("The Monthly report can not be generated because it would be incomplete.  The last day of the month will be on " & Util.GetEndOfMonth(dtpReportMonth.Value).ToString("MM/dd/yy"), "")
            dtpReportMonth.Value = GetPrevMonth(dtmNow)
        End If

    End Sub

    Private Sub cboProducingMethod__EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProducingMethod_.EditValueChanged
        ' Every edit of the producing method is passed to prvValidateProducingMethod.
        prvValidateProducingMethod()
    End Sub


    Private Sub cboReasons1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboReasons1.EditValueChanged
        Dim Reason1 As String

        ' Reason 2 depends on reason 1 only when sDowntimeType is "C". Its lookup is reloaded for
        ' the chosen reason 1. The current reason 2 is then cleared if FindByLookupCode no longer
        ' finds it in the filtered list, which avoids leaving a pair that does not belong
        ' together.
        If sDowntimeType = "C" Then
            Reason1 = Util.CStr2(cboReasons1.EditValue)
            prvLoadReason2(Reason1)
            If IsNothing(m_dsWinPumperPal.Reason2Lookup.FindByLookupCode(Util.MNStr(cboReasons2.EditValue))) Then
                cboReasons2.EditValue = DBNull.Value
            End If
        End If
    End Sub

    Private Sub cboStatusReason1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStatusReason1.EditValueChanged
        Dim Reason1 As String

        ' This is the same dependent-reason logic as cboReasons1, applied to the status tab's
        ' combos and the Reason2LookupStatus table.
        If sDowntimeType = "C" Then
            Reason1 = Util.CStr2(cboStatusReason1.EditValue)
            prvLoadReason2Status(Reason1)
            If IsNothing(m_dsWinPumperPal.Reason2LookupStatus.FindByLookupCode(Util.MNStr(cboStatusReason2.EditValue))) Then
                cboStatusReason2.EditValue = DBNull.Value
            End If
        End If
    End Sub

    Private Sub m_cboxRunTickets_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_cboxRunTickets.CheckedChanged
        ' The meter type choice follows the run-tickets checkbox only on the equipment menu.
        ' Elsewhere its visibility is left as it is.
        If m_bIsEquipmentMenuActive Then rgMeterType.Visible = m_cboxRunTickets.Checked
    End Sub

    Private Sub chkDailyOilMeterUseOdometer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDailyOilMeterUseOdometer.CheckedChanged

        ' The odometer option only matters while a daily run ticket is selected, so other changes
        ' are ignored.
        If Not m_bIsDailyRunTicketSelected Then Exit Sub

        prvCalcOilMeter()

    End Sub


    ''' <summary>
    ''' Control enabling is refreshed first. Barrels are computed only when both the current and
    ''' prior meter readings are present and the odometer option is checked. The result is written
    ''' only when positive, so a zero or negative result keeps whatever value txtMeterBbls already
    ''' held.
    ''' </summary>
    Public Sub prvCalcOilMeter()

        prvEnableDailyOilMeterControls()
        If Not IsNothing2(txtMeterReading.Text) And Not IsNothing2(lblPriorMeterReading.Text) And chkDailyOilMeterUseOdometer.Checked Then
            Dim d As Double

            d = prvCalcMeterBbls(lblPriorMeterReading.Text, txtMeterReading.Text, txtMeterFactor.Text, chkDailyOilMeterUseOdometer.Checked)
            If d > 0 Then
                txtMeterBbls.EditValue = d
            End If
        End If

    End Sub


    Private Sub cboStatusProdMethod_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatusProdMethod.EditValueChanged
        ' The error provider marks a blank producing method. Passing Nothing removes the mark once
        ' a value is chosen.
        If IsNothing3(cboStatusProdMethod.Text) Then
            m_dxErrorProvider.SetError(cboStatusProdMethod, "Producing Method is required")
        Else
            m_dxErrorProvider.SetError(cboStatusProdMethod, Nothing)
        End If

        ' The bottom-hole pressure field is shown only for "SUB PUMP" and only when
        ' bShowBHPForSubPump is set. Any other method hides it.
        If cboStatusProdMethod.Text = "SUB PUMP" And bShowBHPForSubPump Then
            txtStatusBHP.Visible = True
            lblStatusBHP.Visible = True
        Else
            txtStatusBHP.Visible = False
            lblStatusBHP.Visible = False
        End If

    End Sub

    Private Sub tsBackupSpecifyLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBackupSpecifyLocation.Click
        ' The backup uses sLastRoute, and its Boolean result is reported as success or failure.
        If prvBackup(sLastRoute) Then
            Msg2.InfoMsg("Backup Successful", sApp)
        Else
            Msg2.InfoMsg("Backup Failed", sApp)
        End If
    End Sub

    Private Sub cboTransporter_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboTransporter.Validating
        Dim Control As Control

        Control = CType(sender, Control)
        ' The error is cleared before the check, so it stays set only while the transporter is
        ' still blank. Cancel is not set, so a blank value does not trap focus.
        m_dxErrorProvider.SetError(Control, Nothing)
        If IsNothing3(cboTransporter.Text) Then
            m_dxErrorProvider.SetError(Control, "Transporter is required")
        End If
    End Sub

    Private Sub btnClearCommentsAndReasons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCommentsAndReasons.Click
        prvClearCommentsAndReasons()
    End Sub

    Private Sub btnStatusClearCommentsAndReasons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatusClearCommentsAndReasons.Click
        prvClearStatusCommentsAndReasons()
    End Sub

    Public Sub prvClearStatusCommentsAndReasons()
        If YesNoQuestionMsg("Want to clear comments and reasons?", "", MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
            txtStatusDownTime.EditValue = DBNull.Value
            txtStatusComment.Text = ""
            ' Both reason combos are moved to their first item, then reason 1 is also set to
            ' DBNull. Clearing reason 1 fires its EditValueChanged handler, which may clear reason
            ' 2 again.
            cboStatusReason1.ItemIndex = 0
            cboStatusReason2.ItemIndex = 0
            cboStatusReason1.EditValue = DBNull.Value
            txtStatusSIHours.EditValue = DBNull.Value
        End If
        prvHighlightRequiredForStatus()
    End Sub

    Private Sub cboReportBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboReportBy.SelectedIndexChanged
        Try

            Dim p As Point
            Dim s As Size

            ' The run button position is reset and the group buttons are hidden on every change.
            ' Only the "Saved Group" case turns the group buttons back on and moves the button.
            p.X = 142
            p.Y = 538

            btnRunReport.Location = p
            btnSaveGroup.Visible = False
            btnDeleteGroup.Visible = False


            ' Without advanced selection, the mode controls are hidden and the lease checklist is
            ' placed higher and made taller. The Select Case below still runs on whatever
            ' cboReportBy.Text holds.
            If bReportAdvancedLeaseSelection Then
                lblReportBy.Visible = True
                cboReportBy.Visible = True
            Else
                lblReportBy.Visible = False
                cboReportBy.Visible = False
                lblReportByList.Visible = False
                cboReportByList.Visible = False
                grpReportLeases.Visible = True

                p.X = 24
                p.Y = 99
                grpReportLeases.Location = p
                s.Width = 352
                s.Height = 299

                grpReportLeases.Size = s
            End If

            ' Each mode shows either the lease checklist or the list combo. The combo is filled
            ' from Lease (operator, group, group 2) or from saved groups.
            Select Case cboReportBy.Text
                Case "Lease"
                    grpReportLeases.Visible = True
                    lblReportByList.Visible = False
                    cboReportByList.Visible = False


                    ' In advanced mode the checklist starts lower and is shorter, leaving room for
                    ' the mode combos above it.
                    If bReportAdvancedLeaseSelection Then
                        p.X = 24
                        p.Y = 151
                        grpReportLeases.Location = p
                        s.Width = 352
                        s.Height = 247

                        grpReportLeases.Size = s

                    End If
                    Dim tableAdapter As DSWinPumperPalReportsTableAdapters.ReportLeaseLookupTableAdapter
                    Dim dtReportLeases As DSWinPumperPalReports
                    Dim dvLeases As DataView

                    ' A fresh report lease lookup is loaded each time "Lease" is chosen, so the
                    ' checklist reflects the current database.
                    tableAdapter = New DSWinPumperPalReportsTableAdapters.ReportLeaseLookupTableAdapter
                    tableAdapter.Connection.ConnectionString = sConnString
                    dtReportLeases = New DSWinPumperPalReports
                    dtReportLeases.ReportLeaseLookup.Clear()
                    tableAdapter.Fill(dtReportLeases.ReportLeaseLookup)
                    If bUseOperatorForCompany Then
                        ' With operator naming, the view is sorted by N and then
                        ' OperatorLeaseName. Without it, the table's own row order is kept.
                        dvLeases = New DataView(dtReportLeases.ReportLeaseLookup, "", "N,OperatorLeaseName", DataViewRowState.CurrentRows)
                    Else
                        dvLeases = New DataView(dtReportLeases.ReportLeaseLookup)
                    End If

                    m_lstReportLeases.DataSource = dvLeases
                    If bUseOperatorForCompany Then
                        m_lstReportLeases.DisplayMember = "OperatorLeaseName"
                    Else
                        m_lstReportLeases.DisplayMember = "LeaseName"
                    End If
                    m_lstReportLeases.ValueMember = "PropertyNumber"
                    ' The first item is checked by default. If the lookup returned no rows, this
                    ' throws and the Catch shows the error.
                    m_lstReportLeases.SetItemChecked(0, True)
                Case "Operator"
                    grpReportLeases.Visible = False
                    lblReportByList.Visible = True
                    cboReportByList.Visible = True
                    lblReportByList.Text = "Operator:"
                    ' GROUP BY yields one entry per operator. The HAVING clause drops NULL and
                    ' whitespace-only values, so the combo lists only real operators, sorted.
                    PopulateCombo(sConnString, "SELECT Operator FROM Lease GROUP BY Operator HAVING (Operator IS NOT NULL) AND LEN(RTRIM(LTRIM([Operator])))<> 0 ORDER BY Operator", cboReportByList, "Operator", "")

                Case "Group"
                    grpReportLeases.Visible = False
                    lblReportByList.Visible = True
                    cboReportByList.Visible = True
                    lblReportByList.Text = "Group:"
                    PopulateCombo(sConnString, "SELECT [Group] FROM Lease GROUP BY [Group] HAVING ([Group] IS NOT NULL) AND LEN(RTRIM(LTRIM([Group])))<> 0 ORDER BY [Group]", cboReportByList, "Group", "")
                Case "Group 2"
                    grpReportLeases.Visible = False
                    lblReportByList.Visible = True
                    cboReportByList.Visible = True
                    lblReportByList.Text = "Group 2:"
                    PopulateCombo(sConnString, "SELECT [Group2] FROM Lease GROUP BY [Group2] HAVING ([Group2] IS NOT NULL) AND LEN(RTRIM(LTRIM([Group2])))<> 0 ORDER BY [Group2] ", cboReportByList, "Group2", "")
                ' "Saved Group" shows both the checklist and the group combo. The checklist is
                ' pushed lower and made shorter, the run button moves left, and the save and
                ' delete buttons appear.
                Case "Saved Group"
                    grpReportLeases.Visible = True
                    btnSaveGroup.Visible = True
                    lblReportByList.Visible = True
                    cboReportByList.Visible = True
                    lblReportByList.Text = "Saved Group:"

                    PopulateCombo(sConnString, "SELECT [GroupName] FROM [Group] GROUP BY [GroupName] ORDER BY [GroupName]", cboReportByList, "GroupName", "")

                    p.X = 20
                    p.Y = 205
                    grpReportLeases.Location = p
                    s.Width = 352
                    s.Height = 193

                    grpReportLeases.Size = s
                    p.X = 42
                    p.Y = 538
                    btnRunReport.Location = p
                    btnSaveGroup.Visible = True
                    btnDeleteGroup.Visible = True
            End Select


        Catch ex As Exception
            ErrMsg(ex, "")

        End Try

    End Sub

    Private Sub btnSaveGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveGroup.Click
        Dim i As Integer
        Dim sLeaseVal As String
        Dim sGroupName As String = ""
        Dim dtGroup As New DSWinPumperPal.GroupDataTable
        Dim drGroup As DSWinPumperPal.GroupRow
        Dim tableAdapter As New DSWinPumperPalTableAdapters.GroupTableAdapter
        Dim s As SqlDBCE

        Try
            tableAdapter.Connection.ConnectionString = sConnString
            ' The name defaults to the group currently in the combo. Cancel or a blank name
            ' returns before anything is written.
            r = InputDialog.InputBox("Enter Saved Group Name", "", cboReportByList.Text, sGroupName)

            If r = DialogResult.OK Then
                If sGroupName.Trim.Length = 0 Then
                    ErrMsg("Group Name can not be blank", "")
                    Exit Sub
                End If
            Else
                Exit Sub
            End If

            s = New SqlDBCE(sConnString)
            ' Saving replaces the group: all rows with this name are deleted, then the checked
            ' leases are inserted. Single quotes are doubled so names containing apostrophes still
            ' form valid SQL. Saving with nothing checked leaves the group with no rows.
            s.ExecuteNonQuery("DELETE FROM [Group] WHERE GroupName='" & Replace(sGroupName, "'", "''") & "'", False)
            For i = 0 To m_lstReportLeases.CheckedItems.Count - 1
                sLeaseVal = m_lstReportLeases.CheckedItems.Item(i)
                ' The "(All)" and "(None)" rows (PropertyNumber '0') are no leases of the group.
                If sLeaseVal = "0" Then Continue For
                drGroup = dtGroup.NewGroupRow
                drGroup.GroupName = sGroupName
                drGroup.PropertyNumber = sLeaseVal
                dtGroup.Rows.Add(drGroup)
            Next
            ' One Update call inserts every row added in the loop.
            tableAdapter.Update(dtGroup)

            ' The combo is repopulated so a new name appears in the list, then the saved group is
            ' selected again.
            PopulateCombo(sConnString, "SELECT [GroupName] FROM [Group] GROUP BY [GroupName] ORDER BY [GroupName]", cboReportByList, "GroupName", "")
            cboReportByList.Text = sGroupName
        Catch ex As Exception
            ErrMsg(ex, "")
        End Try

    End Sub


    Private Sub cboReportByList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboReportByList.SelectedIndexChanged

        Dim dr As DataRow
        Dim iIndex As Integer
        Dim s As SqlDBCE

        Try
            Dim sSelGroup As String
            Dim sGroupName As String
            Dim sSql As String
            Dim dt As DataTable


            sSelGroup = cboReportByList.Text
            Select Case cboReportBy.Text
                Case "Saved Group"
                    ' The query returns two placeholder rows, "(All)" and "(None)", with N '0',
                    ' followed by every lease whose status is not INA, TA, PA or SD, or is null.
                    ' Because UNION removes duplicates, the per-lease copies of each placeholder
                    ' collapse to one row each.
                    sSql = "SELECT '0' AS N, '(All)' AS OperatorLeaseName, '(All)' AS LeaseName, '0' AS PropertyNumber, '' as [GroupName] FROM Lease "
                    sSql = sSql + "UNION "
                    sSql = sSql + "SELECT '0' AS N, '(None)' AS OperatorLeaseName, '(None)' AS LeaseName, '0' AS PropertyNumber, '' as [GroupName] FROM Lease "
                    sSql = sSql + "UNION "
                    sSql = sSql + "SELECT '1' AS N, CASE isnull(Operator) WHEN 1 THEN LeaseName ELSE Operator + ' - ' + LeaseName END AS OperatorLeaseName, L.LeaseName, L.PropertyNumber, G.GroupName "
                    sSql = sSql + "FROM Lease AS L LEFT OUTER JOIN "
                    ' The left join fills GroupName only for leases that belong to the selected
                    ' group. Every other lease gets a null GroupName.
                    sSql = sSql + "(SELECT GroupName, PropertyNumber FROM [Group] WHERE (GroupName = '" & Replace(sSelGroup, "'", "''") & "')) AS G "
                    sSql = sSql + "ON L.PropertyNumber = G.PropertyNumber "
                    sSql = sSql + "WHERE (L.Status NOT IN ('INA','TA','PA','SD')) OR (L.Status IS NULL) "
                    If bUseOperatorForCompany Then
                        ' Ordering by N first keeps the two placeholder rows at indexes 0 and 1
                        ' ahead of the real leases, and the check loop below depends on that.
                        sSql = sSql + "ORDER BY N, OperatorLeaseName"
                    Else
                        sSql = sSql + "ORDER BY N, LeaseName"
                    End If

                    s = New SqlDBCE(sConnString)
                    dt = s.ExecuteDt(sSql)
                    If bUseOperatorForCompany Then
                        m_lstReportLeases.DisplayMember = "OperatorLeaseName"
                    Else
                        m_lstReportLeases.DisplayMember = "LeaseName"
                    End If
                    m_lstReportLeases.ValueMember = "PropertyNumber"
                    m_lstReportLeases.DataSource = dt
                    iIndex = 0

                    ' The flag is True only while this loop sets checks programmatically. Finally
                    ' clears it even if the query or a check throws, and also when the mode is not
                    ' "Saved Group".
                    bIsCheckingLeases = True
                    For Each dr In dt.Rows
                        sGroupName = Util.MNStr(dr.Item("GroupName"))

                        ' Indexes 0 and 1 (the placeholders) are always unchecked. Any other row
                        ' is checked only when its GroupName equals the selected group. For
                        ' example, with group "North" containing leases A and B, only the rows for
                        ' A and B are checked.
                        Select Case iIndex
                            Case 0, 1
                                m_lstReportLeases.SetItemChecked(iIndex, False)
                            Case Else
                                Select Case sGroupName
                                    Case sSelGroup
                                        m_lstReportLeases.SetItemChecked(iIndex, True)
                                    Case Else
                                        m_lstReportLeases.SetItemChecked(iIndex, False)
                                End Select
                        End Select

                        iIndex += 1
                    Next
            End Select
        Catch ex As Exception
            ErrMsg(ex, "")
        Finally
            bIsCheckingLeases = False
        End Try

    End Sub

    Private Sub btnDeleteGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteGroup.Click
        Dim sSelGroup As String
        Dim s As SqlDBCE

        sSelGroup = cboReportByList.Text

        Try
            s = New SqlDBCE(sConnString)
            ' All rows for the selected group name are removed, and the combo is rebuilt from the
            ' remaining groups.
            s.ExecuteNonQuery("DELETE FROM [Group] WHERE GroupName='" & Replace(sSelGroup, "'", "''") & "'", False)
            PopulateCombo(sConnString, "SELECT [GroupName] FROM [Group] GROUP BY [GroupName] ORDER BY [GroupName]", cboReportByList, "GroupName", "")

            cboReportByList.Text = sSelGroup
        Catch ex As Exception
            ErrMsg(ex, "")
        End Try
    End Sub


    Private Sub chkReportAdvancedLeaseSelection_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkReportAdvancedLeaseSelection.CheckedChanged
        ' The mode is reset to "Lease" whenever the option is toggled.
        cboReportBy.Text = "Lease"

        Dim p As Point
        Dim s As Size

        If chkReportAdvancedLeaseSelection.Checked Then
            lblReportBy.Visible = True
            cboReportBy.Visible = True
            lblReportByList.Visible = True
            cboReportByList.Visible = True
            bReportAdvancedLeaseSelection = True

            ' The choice is stored in the user INI under ReportAdvancedLeaseSelection, so it
            ' persists between sessions.
            UserIni.WriteBoolean(sIniSection, "ReportAdvancedLeaseSelection", True)

            ' These positions match the "Lease" layout in cboReportBy_SelectedIndexChanged: lower
            ' and shorter with advanced selection on, higher and taller with it off.
            p.X = 24
            p.Y = 151
            grpReportLeases.Location = p
            s.Width = 352
            s.Height = 247
            grpReportLeases.Size = s
        Else
            lblReportBy.Visible = False
            cboReportBy.Visible = False
            lblReportByList.Visible = False
            cboReportByList.Visible = False
            bReportAdvancedLeaseSelection = False

            UserIni.WriteBoolean(sIniSection, "ReportAdvancedLeaseSelection", False)

            p.X = 24
            p.Y = 99
            grpReportLeases.Location = p
            s.Width = 352
            s.Height = 299
            grpReportLeases.Size = s
        End If

    End Sub

    Private Sub btnCompAutofill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompAutofill.Click
        Dim tableAdapter As New DSWinPumperPalTableAdapters.DailyCompressorTableAdapter
        Dim dt As New DSWinPumperPal.DailyCompressorDataTable
        Dim drNew As DSWinPumperPal.DailyCompressorRow
        Dim drOld As DSWinPumperPal.DailyCompressorRow
        Dim dtmYesterday As Date

        tableAdapter.Connection.ConnectionString = sConnString

        ' The previous day is computed with DateAdd, so on the first of a month it lands on the
        ' last day of the prior month.
        dtmYesterday = DateAdd(DateInterval.Day, -1, m_dtmDate)

        ' Yesterday's compressor row for the current property is loaded. If none exists, nothing
        ' changes.
        tableAdapter.FillByID(dt, m_sPropertyNumber, dtmYesterday)

        If dt.Count > 0 Then
            drOld = dt.Rows(0)
            drNew = prvGetCurrentDailyCompressorRow()
            ' All columns of the old row are copied into the current compressor row. Date is then
            ' set back to m_dtmDate so the copy does not carry yesterday's date.
            CloneDataRow(m_dsWinPumperPal.DailyCompressor, drOld, drNew)
            drNew.Item("Date") = m_dtmDate
        End If
    End Sub

    Private Sub cboStatus_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStatus.Validated
        ' A status change from SI to PR offers to clear the shut-in comments, reasons and
        ' pressure. OldEditValue is the value held before the edit.
        If Util.MNStr(cboStatus.OldEditValue) = "SI" And cboStatus.Text = "PR" Then
            prvClearCommentsAndReasons()
        End If
    End Sub

    Public Sub prvClearCommentsAndReasons()
        ' The fields are cleared only on Yes. The wellhead highlight refresh runs either way.
        If YesNoQuestionMsg("Want to clear comments and reasons?", "", MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
            m_txtDailyWellheadDownTime.EditValue = DBNull.Value
            txtComment.Text = ""
            cboReasons1.ItemIndex = 0
            cboReasons2.ItemIndex = 0
            txtSIPressure.EditValue = DBNull.Value
            txtSIHours.EditValue = DBNull.Value
        End If
        prvHighlightRequiredForWellhead()
    End Sub

    Private Sub m_txtDailyTankFtTop1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_txtDailyTankFtTop1.Leave
        ' The handler only writes the leaving control and the newly active control to the debug
        ' output.
        Debug.Print("m_txtDailyTankFtTop1_Leave")
        Debug.Print(ActiveControl.Name)
    End Sub

    Private Sub m_dtpBeginDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_dtpBeginDate.CloseUp
        ' A future begin date is reset to today.
        If m_dtpBeginDate.Value.Date > Now.Date Then
            ErrMsg("Begin date can not be after today", sApp)
            m_dtpBeginDate.Value = dtmNow.Date
        End If
        Try
            ' When the begin date passes the end date, the end date is moved up to match, so the
            ' range is never inverted before prvBeginDate_ValueChanged runs.
            If m_dtpBeginDate.Value > m_dtpEndDate.Value Then
                m_dtpEndDate.Value = m_dtpBeginDate.Value
            End If
            prvBeginDate_ValueChanged()

        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try

    End Sub
End Class
