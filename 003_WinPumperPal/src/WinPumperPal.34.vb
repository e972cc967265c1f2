Imports WinPumperPal.Calculation

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region "Declares"
    ' Gas meter values read by prvCalculateLinearAndSqRoot. prvDailyGasMeterSelected sets them
    ' from the meter, the wellhead downtime and the plunger sales time of the selected day.
    Private m_dDailyGasMeterPatmAdd As Double
    Private m_dDiffRange As Double
    Private m_dLPRange As Double
    Private m_dPlungerSalesTime As Double
    Private m_dWellheadDownTime As Double
#End Region

#Region "Daily Tanks"

    Private Sub prvDailyTanksSelected()
        Dim drDailySummary As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()

        If Not drDailySummary Is Nothing Then
            ' The tanks are those of the equipment record in effect on the selected day.
            prvLoadEquipmentTank(m_sPropertyNumber, m_dtmEquipDate)
            prvDisplayTanksDataOnDailyTanks(m_sPropertyNumber, m_dtmEquipDate, drDailySummary)
        End If
        m_bIsDailyTanksSelected = True
    End Sub

#End Region

#Region "Daily Plunger"

    Private Sub prvLoadDailyPlunger(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyPlungerTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.DailyPlunger.Clear()
            _TableAdapter.FillByID(m_dsWinPumperPal.DailyPlunger, sPropertyNumber, dtmDate)
        End If
    End Sub

    Private Sub prvSaveDailyPlunger()
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyPlungerTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString
            m_bsDailyPlunger.EndEdit()

            _TableAdapter.Update(m_dsWinPumperPal.DailyPlunger)
        End If
    End Sub

    'Add a new row to the Plunger data based on header information
    Private Sub prvAddDailyPlunger(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyPlungerTableAdapter()
            Dim addRow As DSWinPumperPal.DailyPlungerRow

            _TableAdapter.Connection.ConnectionString = sConnString
            addRow = m_dsWinPumperPal.DailyPlunger.NewDailyPlungerRow()
            addRow("PropertyNumber") = sPropertyNumber
            addRow("Date") = dtmDate
            m_dsWinPumperPal.DailyPlunger.AddDailyPlungerRow(addRow)
            m_bsDailyPlunger.EndEdit()
            _TableAdapter.Update(m_dsWinPumperPal.DailyPlunger)
        End If
    End Sub

    'Executes functions when the DailyPlunger tab is selected
    Private Sub prvDailyPlungerSelected()
        Dim drDailySummary As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()

        If Not drDailySummary Is Nothing Then
            'Load the Plunger DataTable.  Create a new row if no row exists
            prvLoadDailyPlunger(drDailySummary.PropertyNumber, drDailySummary._Date)

            If m_dsWinPumperPal.DailyPlunger.Count = 0 Then
                prvAddDailyPlunger(drDailySummary.PropertyNumber, drDailySummary._Date)
            End If
            m_bIsDailyPlungerSelected = True
        End If
    End Sub

    'Executes functions when the DailyPlunger tab is deselected
    Private Sub prvDailyPlungerDeselected()
        m_bIsDailyPlungerSelected = False

        ' Leaving the tab saves the plunger row, so the day's calculation reads its sales time.
        prvSaveDailyPlunger()
    End Sub

    Private Sub m_txtSalesTime_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_txtSalesTime.Leave
        Try
            ' The edit goes into the plunger row, and the gas rate uses the new sales time.
            m_bsDailyPlunger.EndEdit()
            m_dPlungerSalesTime = MNDbl(m_txtSalesTime.EditValue)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub m_txtSalesTime_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles m_txtSalesTime.Validating
        Dim dx As DevExpress.XtraEditors.TextEdit = sender

        m_dxErrorProvider.SetError(dx, "")
        If IsNumeric(dx.EditValue) Then
            If dx.EditValue < 0 Or dx.EditValue > 24 Then
                m_dxErrorProvider.SetError(dx, "Sales Time must be between 0 and 24 hours")
                e.Cancel = True
            End If
        End If
    End Sub

#End Region

#Region "Daily Status"

    Private Sub prvLoadDailyStatus(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim da As New DSWinPumperPalTableAdapters.DailyStatusTableAdapter
            da.Connection.ConnectionString = sConnString
            ' The grid lists every status entered on or before the day, the latest first.
            m_dsWinPumperPal.DailyStatus.Clear()
            da.FillByID(m_dsWinPumperPal.DailyStatus, sPropertyNumber, dtmDate)
        End If
        btnAddStatus.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the statuses of the grid, then reloads them and highlights the required fields.
    ''' </summary>
    Private Sub prvSaveDailyStatus()
        If Not bDB Then Exit Sub

        Dim da As New DSWinPumperPalTableAdapters.DailyStatusTableAdapter
        da.Connection.ConnectionString = sConnString
        m_bsDailyStatus.EndEdit()
        da.Update(m_dsWinPumperPal.DailyStatus)

        prvLoadDailyStatus(m_sPropertyNumber, m_dtmDate)
        prvHighlightRequiredForStatus()
    End Sub

    Private Sub prvSaveDailyStatus(ByVal IsMessage As Boolean)
        ' The user is asked only when there are unsaved changes. Answering No reloads the day's
        ' statuses, which drops the edits.
        If IsMessage Then
            If prvCheckForChangesDailyStatus() Then
                If Msg2.YesNoQuestionMsg("Want to save Status?", sApp, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                    prvSaveDailyStatus()
                Else
                    m_bsReloadDailyTabs = True
                    prvLoadDailyStatus(m_sPropertyNumber, m_dtmDate)
                End If
            End If
        Else
            prvSaveDailyStatus()
        End If
    End Sub

    ''' <summary>
    ''' Adds a status for the selected day. A second status on the same day is refused.
    ''' </summary>
    Private Sub prvAddDailyStatus()
        Dim dr As DSWinPumperPal.DailyStatusRow
        Dim sMsg As String

        If Not bDB Then Exit Sub

        If prvCheckExistingDailyStatusRow(m_sPropertyNumber, m_dtmDate) Then
            sMsg = String.Format("There is already a Status on '{0}'", m_dtmDate.ToString("D"))
            Msg2.InfoMsg(sMsg, sApp)
            Exit Sub
        End If

        m_bsDailyStatus.AddNew()
        dr = CType(CType(m_bsDailyStatus.Current, DataRowView).Row, DSWinPumperPal.DailyStatusRow)
        dr("PropertyNumber") = m_sPropertyNumber
        dr("Date") = m_dtmDate
        Me.cboStatusStatus.Focus()
    End Sub

    Private Function prvCheckExistingDailyStatusRow(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As Boolean
        Dim bExists As Boolean = False
        Dim da As DSWinPumperPalTableAdapters.DailyStatusTableAdapter
        Dim iCount As Integer?

        If Not bDB Then Return bExists

        da = New DSWinPumperPalTableAdapters.DailyStatusTableAdapter
        da.Connection.ConnectionString = sConnString

        iCount = da.CheckExistingDailyStatus(sPropertyNumber, dtmDate)
        If iCount > 0 Then
            bExists = True
        End If
        Return bExists
    End Function

    Private Sub prvDeleteDailyStatus()
        Dim dr As DSWinPumperPal.DailyStatusRow
        Dim da As DSWinPumperPalTableAdapters.DailyStatusTableAdapter

        dr = prvGetCurrentDailyStatusRow()
        If Not dr Is Nothing Then
            dr.Delete()
            da = New DSWinPumperPalTableAdapters.DailyStatusTableAdapter
            da.Connection.ConnectionString = sConnString
            da.Update(dr)
        End If
    End Sub

    Private Function prvGetCurrentDailyStatusRow() As DSWinPumperPal.DailyStatusRow
        Dim dr As DSWinPumperPal.DailyStatusRow = Nothing

        Try
            dr = CType(CType(m_bsDailyStatus.Current, DataRowView).Row, DSWinPumperPal.DailyStatusRow)
        Catch ex As Exception
            dr = Nothing
        End Try
        Return dr
    End Function

    Private Function prvCheckForChangesDailyStatus() As Boolean
        Dim dr As DSWinPumperPal.DailyStatusRow

        prvCheckForChangesDailyStatus = False
        m_bsDailyStatus.EndEdit()
        dr = prvGetCurrentDailyStatusRow()
        If Not dr Is Nothing Then
            Select Case dr.RowState
                Case DataRowState.Modified
                    Return DataRowCheckModified(dr)
                Case DataRowState.Added
                    Return True
            End Select
        End If
    End Function

    ''' <summary>
    ''' Checks the current status with the rules of the status fields' own validators and marks
    ''' each failing field. Every rule is checked, so all problems show at once.
    ''' </summary>
    Public Function prvValidateDailyStatus() As Boolean
        Dim drCurrent As DSWinPumperPal.DailyStatusRow
        Dim sStatus As String
        Dim dDowntime As Double
        Dim dSIHours As Double

        'End Edit so valid changes are reflected in current row.
        m_bsDailyStatus.EndEdit()

        drCurrent = prvGetCurrentDailyStatusRow()

        prvValidateDailyStatus = True
        m_dxErrorProvider.SetError(cboStatusStatus, "")
        m_dxErrorProvider.SetError(cboStatusProdMethod, "")
        m_dxErrorProvider.SetError(txtStatusTbgPres, "")
        m_dxErrorProvider.SetError(txtStatusCsgPres, "")
        m_dxErrorProvider.SetError(txtStatusChoke, "")
        m_dxErrorProvider.SetError(txtStatusDownTime, "")
        m_dxErrorProvider.SetError(cboStatusReason1, "")
        m_dxErrorProvider.SetError(cboStatusReason2, "")
        m_dxErrorProvider.SetError(txtStatusSiPres, "")
        m_dxErrorProvider.SetError(txtStatusSIHours, "")

        If drCurrent Is Nothing Then Exit Function

        sStatus = MNStr(drCurrent("Status"))
        dDowntime = MNDbl(drCurrent("Downtime"))
        dSIHours = MNDbl(drCurrent("ShutInHours"))

        If IsNothing3(drCurrent("Status")) Then
            m_dxErrorProvider.SetError(cboStatusStatus, "Status is required")
            prvValidateDailyStatus = False
        End If

        If IsNothing3(drCurrent("ProducingMethod")) Then
            m_dxErrorProvider.SetError(cboStatusProdMethod, "Producing Method is required")
            prvValidateDailyStatus = False
        End If

        If Not IsNumeric(drCurrent("TbgPressure")) Then
            m_dxErrorProvider.SetError(txtStatusTbgPres, "Tubing Pressure is required")
            prvValidateDailyStatus = False
        ElseIf drCurrent("TbgPressure") < -30 Or drCurrent("TbgPressure") > 20000 Then
            m_dxErrorProvider.SetError(txtStatusTbgPres, "Tubing Pressure must be between -30 and 20000")
            prvValidateDailyStatus = False
        End If

        If Not IsNumeric(drCurrent("CsgPressure")) Then
            m_dxErrorProvider.SetError(txtStatusCsgPres, "Casing Pressure is required")
            prvValidateDailyStatus = False
        ElseIf drCurrent("CsgPressure") < -30 Or drCurrent("CsgPressure") > 20000 Then
            m_dxErrorProvider.SetError(txtStatusCsgPres, "Casing Pressure must be between -30 and 20000")
            prvValidateDailyStatus = False
        End If

        If Not IsNumeric(drCurrent("Choke")) Then
            m_dxErrorProvider.SetError(txtStatusChoke, "Choke Size is required")
            prvValidateDailyStatus = False
        ElseIf drCurrent("Choke") > 64 Then
            m_dxErrorProvider.SetError(txtStatusChoke, "Choke Size can not exceed 64")
            prvValidateDailyStatus = False
        End If

        If dDowntime < 0 Or dDowntime > 24 Then
            m_dxErrorProvider.SetError(txtStatusDownTime, "Downtime must be between 0 and 24 hours")
            prvValidateDailyStatus = False
        ElseIf sStatus = "SI" And dDowntime <> 24 Then
            m_dxErrorProvider.SetError(txtStatusDownTime, "Downtime must be 24 hr if Status is SI")
            prvValidateDailyStatus = False
        ElseIf sStatus <> "SI" And dDowntime = 24 Then
            m_dxErrorProvider.SetError(txtStatusDownTime, "Downtime must be < 24 hr if Status is PR")
            prvValidateDailyStatus = False
        End If

        ' With downtime type "C", Reason1 holds the downtime category and Reason2 the reason.
        If dDowntime > 0 Then
            If IsNothing3(drCurrent("Reason1")) Then
                If sDowntimeType = "C" Then
                    m_dxErrorProvider.SetError(cboStatusReason1, "Downtime Category is required if Downtime is greater than 0 hours")
                Else
                    m_dxErrorProvider.SetError(cboStatusReason1, "Downtime Reason is required if Downtime is greater than 0 hours")
                End If
                prvValidateDailyStatus = False
            End If
            If sDowntimeType = "C" And IsNothing3(drCurrent("Reason2")) Then
                m_dxErrorProvider.SetError(cboStatusReason2, "Downtime Reason is required if Downtime is greater than 0 hours")
                prvValidateDailyStatus = False
            End If
        End If

        If dSIHours < 0 Or dSIHours > 24 Then
            m_dxErrorProvider.SetError(txtStatusSIHours, "SI Hours must be between 0 and 24 hours")
            prvValidateDailyStatus = False
        End If

        ' Downtime of 0 needs SI pressure and hours blank, and downtime of 24 needs both.
        If dDowntime = 0 Then
            If Not IsDBNull(drCurrent("ShutInPressure")) Then
                m_dxErrorProvider.SetError(txtStatusSiPres, "SI Pressure must be blank if Downtime is 0 hours")
                prvValidateDailyStatus = False
            End If
            If Not IsDBNull(drCurrent("ShutInHours")) Then
                m_dxErrorProvider.SetError(txtStatusSIHours, "SI Hours must be blank if Downtime is 0 hours")
                prvValidateDailyStatus = False
            End If
        ElseIf dDowntime = 24 Then
            If IsDBNull(drCurrent("ShutInPressure")) Then
                m_dxErrorProvider.SetError(txtStatusSiPres, "SI Pressure is required if Downtime is 24 hours")
                prvValidateDailyStatus = False
            End If
            If IsDBNull(drCurrent("ShutInHours")) Then
                m_dxErrorProvider.SetError(txtStatusSIHours, "SI Hours are required Downtime is 24 hours")
                prvValidateDailyStatus = False
            End If
        End If

    End Function

    ''' <summary>
    ''' Highlight required fields for the status.
    ''' </summary>
    Private Sub prvHighlightRequiredForStatus()
        Dim dDowntime As Double

        m_dxErrorProvider.SetError(cboStatusStatus, Nothing)
        m_dxErrorProvider.SetError(cboStatusProdMethod, Nothing)
        m_dxErrorProvider.SetError(txtStatusTbgPres, Nothing)
        m_dxErrorProvider.SetError(txtStatusCsgPres, Nothing)
        m_dxErrorProvider.SetError(txtStatusChoke, Nothing)
        m_dxErrorProvider.SetError(txtStatusDownTime, Nothing)
        m_dxErrorProvider.SetError(cboStatusReason1, Nothing)
        m_dxErrorProvider.SetError(cboStatusReason2, Nothing)
        m_dxErrorProvider.SetError(txtStatusSiPres, Nothing)
        m_dxErrorProvider.SetError(txtStatusSIHours, Nothing)

        cboStatusStatus.BackColor = Color.Yellow
        cboStatusProdMethod.BackColor = Color.Yellow
        txtStatusTbgPres.BackColor = Color.Yellow
        txtStatusCsgPres.BackColor = Color.Yellow
        txtStatusChoke.BackColor = Color.Yellow

        dDowntime = MNDbl(txtStatusDownTime.EditValue)

        ' A shut-in well needs its downtime and reason. Any other status needs a reason only when
        ' there is downtime.
        If cboStatusStatus.Text = "SI" Then
            txtStatusDownTime.BackColor = Color.Yellow
            cboStatusReason1.BackColor = Color.Yellow
            If sDowntimeType = "C" Then cboStatusReason2.BackColor = Color.Yellow
        Else
            txtStatusDownTime.BackColor = SystemColors.Window
            If dDowntime > 0 Then
                cboStatusReason1.BackColor = Color.Yellow
                If sDowntimeType = "C" Then cboStatusReason2.BackColor = Color.Yellow
            Else
                cboStatusReason1.BackColor = SystemColors.Window
                If sDowntimeType = "C" Then cboStatusReason2.BackColor = SystemColors.Window
            End If
        End If

        ' A full day down means the well was shut in, so shut-in pressure and hours are required.
        If dDowntime = 24.0 Then
            txtStatusSiPres.BackColor = Color.Yellow
            txtStatusSIHours.BackColor = Color.Yellow
        Else
            txtStatusSiPres.BackColor = SystemColors.Window
            txtStatusSIHours.BackColor = SystemColors.Window
        End If

        If cboStatusProdMethod.Text = "SUB PUMP" And bShowBHPForSubPump Then
            txtStatusBHP.Visible = True
            lblStatusBHP.Visible = True
        Else
            txtStatusBHP.Visible = False
            lblStatusBHP.Visible = False
        End If
    End Sub

    Private Sub prvDailyStatusSelected()

        prvLoadDailyStatus(m_sPropertyNumber, m_dtmDate)

        'Highlight required fields.
        prvHighlightRequiredForStatus()

        m_bIsDailyStatusSelected = True

    End Sub

    Private Sub prvDailyStatusDeselected()

        m_bIsDailyStatusSelected = False

    End Sub

#End Region

#Region "Daily Other"

    Private Sub prvLoadDailyOtherDaily(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyOtherDailyTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.DailyOtherDaily.Clear()
            _TableAdapter.FillByID(m_dsWinPumperPal.DailyOtherDaily, sPropertyNumber, dtmDate)
        End If
    End Sub

    ''' <summary>
    ''' The monthly row of a lease is kept under the first day of its month.
    ''' </summary>
    Private Sub prvLoadDailyOtherMonthly(ByVal dtDailyOtherMonthly As DSWinPumperPal.DailyOtherMonthlyDataTable, ByVal sPropertyNumber As String, ByVal dtmMonth As Date)
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyOtherMonthlyTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString
            dtDailyOtherMonthly.Clear()
            _TableAdapter.FillByID(dtDailyOtherMonthly, sPropertyNumber, GetBeginOfMonth(dtmMonth))
        End If
    End Sub

    Private Sub prvSaveDailyOtherDaily()
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyOtherDailyTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString
            m_bsDailyOtherDaily.EndEdit()

            _TableAdapter.Update(m_dsWinPumperPal.DailyOtherDaily)
        End If
    End Sub

    Private Sub prvSaveDailyOtherMonthly()
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyOtherMonthlyTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString
            m_bsDailyOtherMonthly.EndEdit()

            _TableAdapter.Update(m_dsWinPumperPal.DailyOtherMonthly)
        End If
    End Sub

    Private Sub prvAddDailyOtherDaily(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyOtherDailyTableAdapter()
            Dim addRow As DSWinPumperPal.DailyOtherDailyRow

            _TableAdapter.Connection.ConnectionString = sConnString
            addRow = m_dsWinPumperPal.DailyOtherDaily.NewDailyOtherDailyRow()
            addRow("PropertyNumber") = sPropertyNumber
            addRow("Date") = dtmDate
            m_dsWinPumperPal.DailyOtherDaily.AddDailyOtherDailyRow(addRow)
            m_bsDailyOtherDaily.EndEdit()
            _TableAdapter.Update(m_dsWinPumperPal.DailyOtherDaily)
        End If
    End Sub

    Private Sub prvAddDailyOtherMonthly(ByVal sPropertyNumber As String, ByVal dtmMonth As Date)
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyOtherMonthlyTableAdapter()
            Dim addRow As DSWinPumperPal.DailyOtherMonthlyRow

            _TableAdapter.Connection.ConnectionString = sConnString
            addRow = m_dsWinPumperPal.DailyOtherMonthly.NewDailyOtherMonthlyRow()
            addRow("PropertyNumber") = sPropertyNumber
            addRow("Date") = GetBeginOfMonth(dtmMonth)
            m_dsWinPumperPal.DailyOtherMonthly.AddDailyOtherMonthlyRow(addRow)
            m_bsDailyOtherMonthly.EndEdit()
            _TableAdapter.Update(m_dsWinPumperPal.DailyOtherMonthly)
        End If
    End Sub

    Private Sub prvDailyOtherDailySelected()
        Dim drDailySummary As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()

        If Not drDailySummary Is Nothing Then
            prvLoadDailyOtherDaily(drDailySummary.PropertyNumber, drDailySummary._Date)
            If m_dsWinPumperPal.DailyOtherDaily.Count = 0 Then
                prvAddDailyOtherDaily(drDailySummary.PropertyNumber, drDailySummary._Date)
            End If
            m_bIsDailyOtherSelected = True
        End If
    End Sub

    Private Sub prvDailyOtherMonthlySelected()
        Dim drDailySummary As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()

        If Not drDailySummary Is Nothing Then
            prvLoadDailyOtherMonthly(m_dsWinPumperPal.DailyOtherMonthly, drDailySummary.PropertyNumber, drDailySummary._Date)
            If m_dsWinPumperPal.DailyOtherMonthly.Count = 0 Then
                prvAddDailyOtherMonthly(drDailySummary.PropertyNumber, drDailySummary._Date)
            End If
            m_bIsDailyOtherSelected = True
        End If
    End Sub

    Private Sub prvDailyOtherDailyDeselected()
        prvSaveDailyOtherDaily()
    End Sub

    Private Sub prvDailyOtherMonthlyDeselected()
        prvSaveDailyOtherMonthly()
    End Sub

#End Region

#Region "Daily Save"

    ''' <summary>
    ''' Saves a daily table that is not the form's, such as the rows a report loads.
    ''' </summary>
    Private Sub prvSaveDaily(ByVal dtDaily As DSWinPumperPal.DailyDataTable)
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter
            ta.Connection.ConnectionString = sConnString
            ta.Update(dtDaily)
        End If
    End Sub

    ''' <summary>
    ''' Saves one daily row, whichever table holds it.
    ''' </summary>
    Private Sub prvSaveDailyRow(ByVal drDaily As DSWinPumperPal.DailyRow)
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter
            ta.Connection.ConnectionString = sConnString
            ta.Update(drDaily)
        End If
    End Sub

#End Region

#Region "By Lease"

    ' These read straight from the database into tables of their own, so they serve the
    ' calculation of any lease and day without touching the tables bound to the form.

    Function prvGetDailySummaryRowByLease(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As DSWinPumperPal.DailyRow
        Dim drDaily As DSWinPumperPal.DailyRow = Nothing
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim dt As New DSWinPumperPal.DailyDataTable
            ta.FillByID(dt, sPropertyNumber, dtmDate)
            If dt.Rows.Count > 0 Then
                drDaily = dt.Rows(0)
            End If
        End If
        Return drDaily
    End Function

    ''' <summary>
    ''' The equipment record in effect on the day: the latest one dated on or before it.
    ''' </summary>
    Function prvGetEquipmentDataCollectedRowByLease(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As DSWinPumperPal.EquipmentDataCollectedRow
        Dim dr As DSWinPumperPal.EquipmentDataCollectedRow = Nothing
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.EquipmentDataCollectedTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim dt As New DSWinPumperPal.EquipmentDataCollectedDataTable
            ta.FillLastByID(dt, sPropertyNumber, dtmDate)
            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)
            End If
        End If
        Return dr
    End Function

    Function prvGetEquipmentGasMeterByLease(ByVal sPropertyNumber As String, ByVal dtmEquipDate As Date) As DSWinPumperPal.EquipmentGasMeterRow
        Dim dr As DSWinPumperPal.EquipmentGasMeterRow = Nothing
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.EquipmentGasMeterTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim dt As New DSWinPumperPal.EquipmentGasMeterDataTable
            ta.FillLastByID(dt, sPropertyNumber, dtmEquipDate)
            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)
            End If
        End If
        Return dr
    End Function

    Function prvGetEquipmentTankByLease(ByVal sPropertyNumber As String, ByVal dtmEquipDate As Date) As DSWinPumperPal.EquipmentTankDataTable
        Dim dt As New DSWinPumperPal.EquipmentTankDataTable
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.EquipmentTankTableAdapter
            ta.Connection.ConnectionString = sConnString
            ta.FillBy(dt, sPropertyNumber, dtmEquipDate)
        End If
        Return dt
    End Function

    Function prvGetDailyRunTicketByLease(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As DSWinPumperPal.DailyRunTicketDataTable
        Dim dt As New DSWinPumperPal.DailyRunTicketDataTable
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyRunTicketTableAdapter
            ta.Connection.ConnectionString = sConnString
            ta.FillByPropertyNumberAndDate(dt, sPropertyNumber, dtmDate)
        End If
        Return dt
    End Function

    Function prvGetDailyLACTRowByLease(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As DSWinPumperPal.DailyLACTRow
        Dim dr As DSWinPumperPal.DailyLACTRow = Nothing
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyLACTTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim dt As New DSWinPumperPal.DailyLACTDataTable
            ta.FillByPropertyNumberAndDate(dt, sPropertyNumber, dtmDate)
            ' As in the form, only the first LACT row of the day is used.
            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)
            End If
        End If
        Return dr
    End Function

    Function prvGetDailyOilMeterRowByLease(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As DSWinPumperPal.DailyOilMeterRow
        Dim dr As DSWinPumperPal.DailyOilMeterRow = Nothing
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyOilMeterTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim dt As New DSWinPumperPal.DailyOilMeterDataTable
            ta.FillByPropertyNumberAndDate(dt, sPropertyNumber, dtmDate)
            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)
            End If
        End If
        Return dr
    End Function

    Function prvGetDailyWaterHaulsByLease(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As DSWinPumperPal.DailyWaterHaulsDataTable
        Dim dt As New DSWinPumperPal.DailyWaterHaulsDataTable
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyWaterHaulsTableAdapter
            ta.Connection.ConnectionString = sConnString
            ta.FillByPropertyNumberAndDate(dt, sPropertyNumber, dtmDate)
        End If
        Return dt
    End Function

    ''' <summary>
    ''' The meter row is keyed by tank 0 and ticket "0", as prvLoadDailyWaterMeter reads it.
    ''' </summary>
    Function prvGetDailyWaterMeterRowByLease(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As DSWinPumperPal.DailyWaterMeterRow
        Dim dr As DSWinPumperPal.DailyWaterMeterRow = Nothing
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyWaterMeterTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim dt As New DSWinPumperPal.DailyWaterMeterDataTable
            ta.FillByID(dt, sPropertyNumber, dtmDate, 0, "0")
            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)
            End If
        End If
        Return dr
    End Function

    ''' <summary>
    ''' Returns the plunger sales time of the day, or -1 when none was entered. sSalesInfo gets
    ''' the text the day's comments carry for a sales time under a full day.
    ''' </summary>
    Function prvGetDailyPlungerSalesTimeByLease(ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByRef sSalesInfo As String) As Double
        Dim dSalesTime As Double = -1
        sSalesInfo = ""
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyPlungerTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim dt As New DSWinPumperPal.DailyPlungerDataTable
            ta.FillByID(dt, sPropertyNumber, dtmDate)
            For Each dr As DataRow In dt.Rows
                If Not IsDBNull(dr("SalesTime")) Then
                    If dSalesTime < 0 Then dSalesTime = 0
                    dSalesTime += MNDbl(dr("SalesTime"))
                End If
            Next
            If dSalesTime >= 0 And dSalesTime < 24 Then
                sSalesInfo = String.Format("Sales Time {0:0.0} hrs", dSalesTime)
            End If
        End If
        Return dSalesTime
    End Function

    ''' <summary>
    ''' The cumulative of the day before, or -1 when that day has none.
    ''' </summary>
    Function prvGetPriorGasCumFromDailyByLease(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As Double
        Dim dtmPrevDay As Date = DateAdd(DateInterval.Day, -1, dtmDate)
        Dim drGasCum As DataRow = prvGetPriorGasCumFromDailyByLease2(sPropertyNumber, dtmPrevDay, dtmPrevDay)
        If drGasCum Is Nothing Then
            Return -1
        End If
        Return MNDbl(drGasCum("GasCum"))
    End Function

    ''' <summary>
    ''' The latest day between the two dates that has a cumulative, or Nothing.
    ''' </summary>
    Function prvGetPriorGasCumFromDailyByLease2(ByVal sPropertyNumber As String, ByVal dtmBegDate As Date, ByVal dtmEndDate As Date) As DataRow
        Dim dr As DataRow = Nothing
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim dt As DSWinPumperPal.DailyDataTable = ta.GetPrevCum(sPropertyNumber, dtmBegDate, dtmEndDate)
            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)
            End If
        End If
        Return dr
    End Function

    ''' <summary>
    ''' The latest welltest used for allocation on or before the day.
    ''' </summary>
    Function prvGetMostRecentWelltest(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As DSWinPumperPal.DailyWellTestRow
        Dim dr As DSWinPumperPal.DailyWellTestRow = Nothing
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyWellTestTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim dt As New DSWinPumperPal.DailyWellTestDataTable
            ta.FillByMostRecentTest(dt, sPropertyNumber, dtmDate)
            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)
            End If
        End If
        Return dr
    End Function

    Function prvGetMostRecentStatus(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As DSWinPumperPal.DailyStatusRow
        Dim dr As DSWinPumperPal.DailyStatusRow = Nothing
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyStatusTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim dt As New DSWinPumperPal.DailyStatusDataTable
            ta.FillByMostRecentStatus(dt, sPropertyNumber, dtmDate)
            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)
            End If
        End If
        Return dr
    End Function

    Function prvGetMostRecentEquipmentPumpingUnit(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As DSWinPumperPal.EquipmentPumpingUnitRow
        Dim dr As DSWinPumperPal.EquipmentPumpingUnitRow = Nothing
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.EquipmentPumpingUnitTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim dt As New DSWinPumperPal.EquipmentPumpingUnitDataTable
            ta.FillLastByID(dt, sPropertyNumber, dtmDate)
            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)
            End If
        End If
        Return dr
    End Function

    ''' <summary>
    ''' Finds the lease by the table's primary key, PropertyNumber. An unknown lease gives "".
    ''' </summary>
    Function prvGetLeaseName(ByVal dtLease As DataTable, ByVal sPropertyNumber As String) As Object
        Dim dr As DataRow = dtLease.Rows.Find(sPropertyNumber)
        If dr Is Nothing Then
            Return ""
        End If
        Return dr("LeaseName")
    End Function

    ''' <summary>
    ''' Returns the purchaser number of a tank of the equipment record. sMsg gets the reason when
    ''' the tank is not one of the lease's tanks.
    ''' </summary>
    Function prvGetPurchaserNo(ByVal sPropertyNumber As String, ByVal dtmEquipDate As Date, ByVal iTankNumber As Integer, ByRef sMsg As String) As String
        sMsg = ""
        ' No tank chosen yet.
        If iTankNumber = 0 Or Not bDB Then Return ""

        Dim ta As New DSWinPumperPalTableAdapters.EquipmentTankTableAdapter
        ta.Connection.ConnectionString = sConnString
        Dim dt As New DSWinPumperPal.EquipmentTankDataTable
        ta.FillByTank(dt, sPropertyNumber, dtmEquipDate, iTankNumber)
        If dt.Rows.Count = 0 Then
            sMsg = "Tank #" & iTankNumber & " is not valid for this lease"
            Return ""
        End If
        If MNStr(dt.Rows(0)("Type")) = "<None>" Then
            sMsg = "Tank #" & iTankNumber & " is not valid for this lease"
            Return ""
        End If
        Return MNStr(dt.Rows(0)("PurchaseNo"))
    End Function

    ''' <summary>
    ''' The description the ticket type lookup gives a ticket type, such as "OIL SALES" for "SA".
    ''' A type missing from the lookup describes itself.
    ''' </summary>
    Function prvTicketDescription(ByVal sTicketType As String) As Object
        If m_dsWinPumperPal.TicketTypeLookup.Rows.Count = 0 Then
            prvLoadTicketTypeLookup()
        End If
        For Each dr As DataRow In m_dsWinPumperPal.TicketTypeLookup.Rows
            If MNStr(dr("LookupCode")) = sTicketType Then
                Return dr("DisplayMember")
            End If
        Next
        Return sTicketType
    End Function

#End Region

#Region "Daily Calculations"

    ''' <summary>
    ''' Computes the daily Mcfd of a displacement meter from the current and prior cumulative
    ''' readings shown, the same way prvCalcAndValidateGasMeter does from the row.
    ''' </summary>
    Private Sub prvCalculateDisplac()
        Dim dCoef As Decimal = cDbl2(m_lblDailyGasMeterCoefficient.Text)
        If Not IsNothing2(m_txtDailyGasMeterCum.Text) And _
            Not IsNothing2(m_txtDailyGasMeterPriorCum.Text) And _
            chkCalcGas.Checked = True Then
            Dim dCum As Decimal = cDbl2(m_txtDailyGasMeterCum.Text)
            Dim dPriorCum As Decimal = cDbl2(m_txtDailyGasMeterPriorCum.Text)
            Dim calculator As New GasMeterCalculator(dCoef, 0, 0, 0)
            m_txtDailyGasMeterMcfdFlow.Text = calculator.Calculate(EChartType.Displac, 0D, 0D, 0D, dCum, dPriorCum)
        Else
            ' As for the other charts, a blank input clears a calculated rate and keeps a typed one.
            If chkCalcGas.Checked = True Then
                m_txtDailyGasMeterMcfdFlow.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Computes the rate of gas meter 2 or 3 when it is a LINEAR meter, as
    ''' prvCalcAndValidateGasMeter does from the row. An electronic meter's rate is typed in.
    ''' </summary>
    Private Sub prvCalculateLinearAndSqRoot2(ByVal iMeterNo As Integer)
        Dim lblChartType, lblCoefficient As Label
        Dim txtLinePres, txtDifferential, txtRate As DevExpress.XtraEditors.TextEdit

        Select Case iMeterNo
            Case 2
                lblChartType = lblGasMeter2ChartType
                lblCoefficient = lblGasMeter2Coefficient
                txtLinePres = txtGasMeter2LinePres
                txtDifferential = txtGasMeter2Differential
                txtRate = txtGasMeter2Rate
            Case 3
                lblChartType = lblGasMeter3ChartType
                lblCoefficient = lblGasMeter3Coefficient
                txtLinePres = txtGasMeter3LinePres
                txtDifferential = txtGasMeter3Differential
                txtRate = txtGasMeter3Rate
            Case Else
                Exit Sub
        End Select

        If lblChartType.Text <> "LINEAR" Then Exit Sub

        Dim dCoef As Decimal = cDbl2(lblCoefficient.Text)
        If dCoef > 0 Then
            If Not IsNothing2(txtLinePres.Text) And Not IsNothing2(txtDifferential.Text) Then
                Dim calculator As New GasMeterCalculator(dCoef, 0, 0, 0)
                Dim dLinePres As Decimal = cDbl2(txtLinePres.Text)
                Dim dDiff As Decimal = cDbl2(txtDifferential.Text)
                txtRate.Text = calculator.Calculate(EChartType.Linear, dLinePres, dDiff, 0D, 0D, 0D)
            Else
                txtRate.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Barrels between the prior and the current meter reading, times the meter factor. A blank
    ''' factor counts as 1. Without the odometer option, or a reading, the result is 0.
    ''' </summary>
    Private Function prvCalcMeterBbls(ByVal sPriorReading As String, ByVal sReading As String, ByVal sMeterFactor As String, ByVal bUseOdometer As Boolean) As Double
        Dim dMeterFactor As Double

        If Not bUseOdometer Or IsNothing2(sPriorReading) Or IsNothing2(sReading) Then
            Return 0
        End If

        dMeterFactor = cDbl2(sMeterFactor)
        If dMeterFactor <= 0 Then dMeterFactor = 1

        ' Example: 1250.0 now, 1100.0 prior and factor 1.02 give 153.0 bbls.
        Return (cDbl2(sReading) - cDbl2(sPriorReading)) * dMeterFactor
    End Function

    ''' <summary>
    ''' Barrels in a horizontal cylindrical tank filled to dGaugeInches. Height is the diameter and
    ''' Width the length, both in feet. Returns False when the tank has no size or the gauge lies
    ''' outside the tank.
    ''' </summary>
    Private Function prvCalcHorizontalStock(ByVal dGaugeInches As Double, ByVal dHeight As Double, ByVal dWidth As Double, ByRef dStock As Double) As Boolean
        Dim dRadius, dFill, dArea As Double

        dStock = 0
        If dHeight <= 0 Or dWidth <= 0 Then Return False
        ' A thousandth of an inch allows for rounding at a full tank.
        If dGaugeInches < 0 Or dGaugeInches > dHeight * 12 + 0.001 Then Return False

        dRadius = dHeight / 2
        dFill = Math.Min(dGaugeInches / 12, dHeight)

        ' Area of the circular segment below the liquid level, in square feet. At the full height
        ' this is the whole circle, Pi * r^2.
        dArea = dRadius ^ 2 * Math.Acos((dRadius - dFill) / dRadius) - (dRadius - dFill) * Math.Sqrt(Math.Max(0, 2 * dRadius * dFill - dFill ^ 2))

        ' One barrel is 5.614583 cubic feet.
        dStock = dArea * dWidth / 5.614583
        Return True
    End Function

    ''' <summary>
    ''' Converts a typed or stored value to a Decimal. Blank, non-numeric, zero and negative values
    ''' give False and 0.
    ''' </summary>
    Private Function prvConvertToPositiveDecimal(ByVal oValue As Object, ByRef dValue As Decimal) As Boolean
        dValue = 0
        If IsNothing2(oValue) Then Return False
        If Not Decimal.TryParse(oValue.ToString, dValue) Then
            dValue = 0
            Return False
        End If
        If dValue <= 0 Then
            dValue = 0
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Adds a message to the validation messages of the day being calculated.
    ''' </summary>
    Private Sub prvErrMsg(ByVal sMsg As String)
        v(sMsg)
    End Sub

    Private Sub prvDebugMessage(ByVal sMsg As String)
        d(sMsg)
    End Sub

    ''' <summary>
    ''' The report header: program version and date, report time and the report's date range.
    ''' </summary>
    Private Function prvAddInfo(ByVal dtmBegDate As Date, ByVal dtmEndDate As Date) As DataTable
        Dim dt As New DataTable("Info")
        Dim dr As DataRow
        Dim dtmVersionDate As Date

        Call DataTableAddColumn(dt, "PumperPalVersion", DataType.String, True)
        Call DataTableAddColumn(dt, "PumperPalDate", DataType.DateTime, True)
        Call DataTableAddColumn(dt, "ReportTime", DataType.DateTime, True)
        Call DataTableAddColumn(dt, "ReportBegDate", DataType.DateTime, True)
        Call DataTableAddColumn(dt, "ReportEndDate", DataType.DateTime, True)

        dr = dt.NewRow
        dr("PumperPalVersion") = VersionNumber(sAppFolder & "WinPumperPal.exe", dtmVersionDate)
        dr("PumperPalDate") = dtmVersionDate
        dr("ReportTime") = Now
        dr("ReportBegDate") = dtmBegDate
        dr("ReportEndDate") = dtmEndDate
        dt.Rows.Add(dr)

        Return dt
    End Function

    ''' <summary>
    ''' Daily comments keep what the program adds ahead of a "|" and what the pumper typed after
    ''' it, as in "No Data|". The added part is rebuilt from the reasons, the oil sales and the
    ''' plunger info each time, so a recalculation replaces it. A comment with no "|" is all typed
    ''' text.
    ''' </summary>
    Private Function prvAddCommentInfo(ByVal sComments As String, ByVal sReason1 As String, ByVal sReason2 As String, _
                                       ByVal sOilSalesInfo As String, ByVal sPlungerInfo As String) As String
        Return prvCommentWithInfo(sComments, "|", sReason1, sReason2, sOilSalesInfo, sPlungerInfo)
    End Function

    ''' <summary>
    ''' Compressor comments carry the downtime reasons ahead of a "_", which the compressor report
    ''' strips off.
    ''' </summary>
    Private Function prvAddOtherCommentInfo(ByVal sComments As String, ByVal sMechReason As String, ByVal sCondReason As String) As String
        Return prvCommentWithInfo(sComments, "_", sMechReason, sCondReason)
    End Function

    Private Function prvCommentWithInfo(ByVal sComments As String, ByVal sSeparator As String, ByVal ParamArray aInfo() As String) As String
        Dim sInfo As String = ""
        Dim sTyped As String = MNStr(sComments)
        Dim i As Integer = sTyped.IndexOf(sSeparator)

        If i >= 0 Then sTyped = sTyped.Substring(i + 1)
        For Each s As String In aInfo
            If Not IsNothing2(s) Then
                ' Info already typed by the pumper is not added twice.
                If InStr(sTyped, s.Trim) = 0 Then sInfo = (sInfo & " " & s.Trim).Trim
            End If
        Next

        If sInfo = "" Then Return Strings.Left(sTyped, 255)
        Return Strings.Left(sInfo & sSeparator & sTyped, 255)
    End Function

#End Region

#Region "Handlers"

    ''' <summary>
    ''' Runs the action ShortcutKeys.txt gives the key. A key is named as Keys names it, after
    ''' "Ctrl+", "Alt+" or "Shift+" when held, for example "F4" or "Ctrl+F2".
    ''' </summary>
    Private Sub WinPumperPal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim aMainTabs() As String = {"Daily", "Leases", "Equipment", "Reports", "Notes", "Pumper", "Company"}
        Dim aDailyTabs() As String = {"GasMeter", "Tanks", "Wellhead", "RunTickets", "WaterHauls", "WaterMeter", _
                                      "Compressor", "Plunger", "Dehydrator", "Welltest", "Status", "Other"}
        Dim sKey As String = e.KeyCode.ToString
        Dim sAction As String
        Dim i As Integer

        If e.Shift Then sKey = "Shift+" & sKey
        If e.Alt Then sKey = "Alt+" & sKey
        If e.Control Then sKey = "Ctrl+" & sKey
        If Not m_htblShortcutKeys.ContainsKey(sKey) Then Exit Sub

        sAction = m_htblShortcutKeys(sKey)
        e.Handled = True
        Try
            Select Case sAction
                Case "Help"
                    tsHelp_Click(sender, e)
                Case "Save"
                    ' Saves the daily page in use and keeps it selected.
                    If m_bIsDailyMenuActive Then
                        prvSaveDailyTables2()
                        prvCheckForErrorAndShowMessage()
                    End If
                Case "Previous"
                    btnPrevious_Click(sender, e)
                Case "Next"
                    btnNext_Click(sender, e)
                Case "Calculate"
                    prvCheckForErrorAndShowMessage()
                Case "Lease"
                    cboLeaseSummary.Focus()
                    cboLeaseSummary.ShowPopup()
                Case Else
                    i = Array.IndexOf(aMainTabs, sAction)
                    If i >= 0 Then
                        m_tbMain.SelectedTabPageIndex = i
                        Exit Select
                    End If
                    i = Array.IndexOf(aDailyTabs, sAction)
                    ' A daily page is selected only on the Daily tab and when the lease's
                    ' equipment enables it.
                    If i >= 0 And m_bIsDailyMenuActive Then
                        Dim aPages() As DevExpress.XtraTab.XtraTabPage = {tpDailyGasMeter, tpDailyTanks, tpDailyWellhead, tpDailyRunTickets, _
                            tpDailyWaterHauls, tpDailyWaterMeter, tpDailyCompressor, tpDailyPlunger, tpDailyDehydrator, _
                            tpDailyWelltest, tpDailyStatus, tpDailyOther}
                        If aPages(i).PageEnabled Then m_tbDaily.SelectedTabPageIndex = i
                    Else
                        e.Handled = False
                    End If
            End Select
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Enter in a one-line editor moves on to the next field, as Tab does.
    ''' </summary>
    Private Sub WinPumperPal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If TypeOf Me.ActiveControl Is DevExpress.XtraEditors.TextEdit _
            And Not TypeOf Me.ActiveControl Is DevExpress.XtraEditors.MemoEdit Then
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub cboWaterTicketType_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboWaterTicketType.KeyDown
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Space) Then
            ' Delete or Space clears the ticket type, and with it the required highlighting. Mono's list
            ' control moves the type list to its first row for -1 and selects that row; from there a
            ' second -1 leaves the list where it is and the box empty.
            cboWaterTicketType.SelectedIndex = -1
            cboWaterTicketType.SelectedIndex = -1
            prvHighlightRequiredForWaterHauls(Nothing)
        End If
    End Sub

    Private Sub txtDailyWaterMeter_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDailyWaterMeterReading.Leave, txtDailyWaterMeterFactor.Leave
        Try
            prvCalcWaterMeter()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

#End Region

End Class
