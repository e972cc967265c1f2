' Manages the water-haul, water-meter and dehydrator records of the current daily summary row,
' moving them between the typed dataset and the database through table adapters that each method
' creates on sConnString. Tab selection drives the flow: selecting a tab loads the rows for the
' summary's property and date, and for the meter and dehydrator tabs creates a row when none
' exists, while deselecting those two tabs saves them. Water-haul gauges are edited in separate
' feet and inch textboxes; they are copied into the row on validation and save, and copied back
' out when the grid's current row changes. The flag m_bIsCrudOperOnWaterHauls turns that copy-back
' off while rows are being added or saved. The load, save, add and existence-check routines do
' nothing when bDB is false.
Imports WinPumperPal_DataAccessPkg

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region "Daily Water Hauls"

    ''' <summary>
    ''' Validates the current water-haul row and returns True only when no check failed. Every check
    ''' runs even after an earlier one fails, so one pass flags all the problems, some through the
    ''' error provider and some through message boxes.
    ''' </summary>
    Public Function prvValidateWaterHauls() As Boolean
        Dim bHasErrors = False
        Dim strTicketType As String
        Dim strDispositionCode As String = ""
        Dim drWaterHauls As DSWinPumperPal.DailyWaterHaulsRow = Nothing
        drWaterHauls = prvGetCurrentDailyWaterHaulsRow()

        ' When no row is current, False is returned at once and no message is shown.
        If IsNothing(drWaterHauls) Then
            Return False
        End If

        ' The gauges are read from the feet and inch textboxes rather than from the row, because
        ' the row's gauge columns are written only from these textboxes.
        Dim strOpenGauge As String = prvGetGaugeValues(m_txtWaterHaulsOpenGaugeFeet.Text.ToString(), m_txtWaterHaulsOpenGaugeInch.Text.ToString())
        Dim strCloseGauge As String = prvGetGaugeValues(m_txtWaterHaulsCloseGaugeFeet.Text.ToString(), m_txtWaterHaulsCloseGaugeInch.Text.ToString())
        strTicketType = MNStr(drWaterHauls("TicketType")).Trim()

        If strTicketType.Length = 0 Then
            ErrMsg("Ticket Type is required for Water Hauls", "")
            bHasErrors = True
        Else
            ' Any non-blank ticket type forces the disposition code to WTRHAUL. A blank type
            ' leaves strDispositionCode empty, so the disposition Select below matches nothing.
            strDispositionCode = "WTRHAUL"
            drWaterHauls.DispositionCode = strDispositionCode
        End If

        Dim nTankNum As Integer
        If IsDBNull(drWaterHauls("TankNumber")) Then
            m_dxErrorProvider.SetError(Me.cboWaterHaulTankNumber, "Tank No is required for Water Hauls")
            bHasErrors = True
        Else
            nTankNum = drWaterHauls.TankNumber
        End If

        Dim strTicketNo As String = MNStr(drWaterHauls("TicketNumber"))
        If strTicketNo.Trim().Length = 0 Then
            m_dxErrorProvider.SetError(Me.txtTicketNoWaterHaul, "Ticket No is required for Water Hauls")
            bHasErrors = True
        End If

        Select Case strDispositionCode
            Case "WTRHAUL"
                Select Case strTicketType
                    Case "WH", "TKI", "TFI"
                End Select
        End Select

        ' The formatted gauges are stored even when earlier checks failed, so the row always
        ' reflects what is on screen.
        drWaterHauls.OpenGauge = strOpenGauge
        drWaterHauls.CloseGauge = strCloseGauge

        'Calculate Water Stock, and trap errors
        Dim fVolume As Double

        ' The volume is computed from the tank and the two gauge strings for this ticket type. A
        ' False result reports sMsg, and the haul then counts as invalid.
        bResult = prvCalcOilRunOrWaterHaul(nTankNum, strTicketType, strOpenGauge, strCloseGauge, fVolume, sMsg)
        If Not bResult Then
            ErrMsg(sMsg, sApp)
            bHasErrors = True
        End If

        ' The result is shown with one decimal, so 125.46 becomes "125.5". The Bbls check below
        ' reads the row column, which this textbox sets.
        txtBblsWater.Text = Format(fVolume, "0.0")
        If IsDBNull(drWaterHauls("Bbls")) Then
            m_dxErrorProvider.SetError(Me.txtBblsWater, "Bbls is required for Water Hauls")
            bHasErrors = True
        End If

        Select Case strTicketType
            Case "WH", "TKI", "TFI"
            Case Else
        End Select

        If bHasErrors Then
            Return False
        End If
        Return True
    End Function

    'Check to see if any values in the currently loaded Daily Water Hauls have been modified.
    Private Function prvCheckForChangesDailyWaterHauls() As Boolean
        m_bsDailyWaterHauls.EndEdit()

        Dim drWaterHauls As DSWinPumperPal.DailyWaterHaulsRow = prvGetCurrentDailyWaterHaulsRow()
        If drWaterHauls IsNot Nothing Then
            Select Case drWaterHauls.RowState
                Case DataRowState.Modified
                    Return DataRowCheckModified(drWaterHauls)
                ' A newly added row counts as a change even when none of its fields were touched.
                Case DataRowState.Added
                    Return True

                ' An unchanged row can still differ on screen, because the gauge textboxes are not
                ' written into the row until validation or save. The gauge strings built from them
                ' are therefore compared with the stored values.
                Case Else
                    Dim strOpenGauge As String = prvGetGaugeValues(m_txtWaterHaulsOpenGaugeFeet.Text.ToString(), m_txtWaterHaulsOpenGaugeInch.Text.ToString())
                    Dim strCloseGauge As String = prvGetGaugeValues(m_txtWaterHaulsCloseGaugeFeet.Text.ToString(), m_txtWaterHaulsCloseGaugeInch.Text.ToString())

                    If (strOpenGauge <> MNStr(drWaterHauls("OpenGauge"))) Then
                        Return True
                    End If
                    If (strCloseGauge <> MNStr(drWaterHauls("CloseGauge"))) Then
                        Return True
                    End If
            End Select
        End If
        Return False
    End Function

    'Set Gauge Values into Water Hauls
    Private Sub prvSetGaugeValuesInWaterHauls()
        Dim drDailyWaterHauls As DSWinPumperPal.DailyWaterHaulsRow = prvGetCurrentDailyWaterHaulsRow()
        If Not drDailyWaterHauls Is Nothing Then
            prvClearGaugeValuesInWaterHauls()
            If Not drDailyWaterHauls.IsOpenGaugeNull Then
                prvSetGaugeValues(drDailyWaterHauls.OpenGauge, m_txtWaterHaulsOpenGaugeFeet, m_txtWaterHaulsOpenGaugeInch)

            End If

            If Not drDailyWaterHauls.IsCloseGaugeNull Then
                prvSetGaugeValues(drDailyWaterHauls.CloseGauge, m_txtWaterHaulsCloseGaugeFeet, m_txtWaterHaulsCloseGaugeInch)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the reverse of prvSetGaugeValuesInWaterHauls: it packs the feet and inch textboxes
    ''' into the row's OpenGauge and CloseGauge. It does nothing when no row is current.
    ''' </summary>
    Private Sub prvFormatGaugeValuesInWaterHauls()
        Dim drDailyWaterHauls As DSWinPumperPal.DailyWaterHaulsRow = prvGetCurrentDailyWaterHaulsRow()

        If drDailyWaterHauls IsNot Nothing Then
            drDailyWaterHauls.OpenGauge = prvGetGaugeValues(Me.m_txtWaterHaulsOpenGaugeFeet.Text.ToString(), Me.m_txtWaterHaulsOpenGaugeInch.Text.ToString())
            drDailyWaterHauls.CloseGauge = prvGetGaugeValues(Me.m_txtWaterHaulsCloseGaugeFeet.Text.ToString(), Me.m_txtWaterHaulsCloseGaugeInch.Text.ToString())
        End If
    End Sub

    Private Sub prvClearGaugeValuesInWaterHauls()
        m_txtWaterHaulsOpenGaugeFeet.Text = ""
        m_txtWaterHaulsOpenGaugeInch.Text = ""
        m_txtWaterHaulsCloseGaugeFeet.Text = ""
        m_txtWaterHaulsCloseGaugeInch.Text = ""
    End Sub

    ''' <summary>
    ''' The table is cleared before Fill so that it holds only the hauls for this property and date.
    ''' The gauge textboxes are blanked because they are not bound, and rows from the old selection
    ''' must not keep showing their gauges.
    ''' </summary>
    Private Sub prvLoadDailyWaterHauls(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            prvClearGaugeValuesInWaterHauls()

            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyWaterHaulsTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.DailyWaterHauls.Clear()
            _TableAdapter.FillByPropertyNumberAndDate(m_dsWinPumperPal.DailyWaterHauls, sPropertyNumber, dtmDate)
        End If
    End Sub

    'Load Daily Water Hauls into Data Set
    Private Sub prvLoadDailyWaterHauls(ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByVal nTankNumber As Integer, ByVal strTicketNumber As String)
        If bDB Then
            prvClearGaugeValuesInWaterHauls()

            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyWaterHaulsTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.DailyWaterHauls.Clear()
            _TableAdapter.FillByID(m_dsWinPumperPal.DailyWaterHauls, sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)
        End If
    End Sub

    Private Sub prvSaveDailyWaterHauls()
        If bDB Then
            ' The flag is set so that prvDataGridView_SelectionChanged leaves the gauge textboxes
            ' alone while Update moves through the rows.
            m_bIsCrudOperOnWaterHauls = True

            Try
                Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyWaterHaulsTableAdapter()
                _TableAdapter.Connection.ConnectionString = sConnString

                ' The gauge textboxes are copied into the current row before EndEdit and Update,
                ' so that the save includes the gauges the user typed.
                prvFormatGaugeValuesInWaterHauls()

                m_bsDailyWaterHauls.EndEdit()
                _TableAdapter.Update(m_dsWinPumperPal.DailyWaterHauls)
            Catch ex As Exception
                ' A failed update is reported and swallowed. Execution then falls through, so the
                ' CRUD flag is cleared on both success and failure.
                ErrMsg(ex, sApp)
            End Try

            m_bIsCrudOperOnWaterHauls = False
        End If
    End Sub

    Private Sub prvDeleteDailyWaterHauls()
        Dim drDailyWaterHauls As DSWinPumperPal.DailyWaterHaulsRow = prvGetCurrentDailyWaterHaulsRow()

        If Not drDailyWaterHauls Is Nothing Then
            ' Delete only marks the row. The save that follows sends the delete to the database,
            ' after which the gauges are reloaded from whichever row is now current.
            drDailyWaterHauls.Delete()
            prvSaveDailyWaterHauls()
            prvClearGaugeValuesInWaterHauls()
            prvSetGaugeValuesInWaterHauls()
        End If
    End Sub

    'Returns selected Daily Water Hauls row
    Private Function prvGetCurrentDailyWaterHaulsRow() As DSWinPumperPal.DailyWaterHaulsRow
        Dim drv As DataRowView
        Dim dr As DSWinPumperPal.DailyWaterHaulsRow = Nothing

        Try
            drv = m_bsDailyWaterHauls.Current
            dr = drv.Row
        Catch ex As Exception
            dr = Nothing
        End Try

        Return dr
    End Function

    ''' <summary>
    ''' Asks the database how many hauls match the key. A null count (Nothing) becomes False through
    ''' the If, because comparing a null count with 0 also gives Nothing. For example, a count of 2
    ''' gives True, while 0 or Nothing gives False.
    ''' </summary>
    Private Function prvCheckExistingWaterHaulsRow(ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByVal nTankNumber As Integer, ByVal strTicketNumber As String)
        Dim bRowExists As Boolean = False
        Dim nCount As Integer?

        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyWaterHaulsTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString

            nCount = _TableAdapter.CheckExistingWaterHauls(sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)

            Dim bRes As Nullable(Of Boolean) = nCount > 0
            Dim bFound As Nullable(Of Boolean) = If(nCount.HasValue, bRes, False)

            If bFound = True Then
                bRowExists = True
            End If
        End If

        Return bRowExists
    End Function

    Private Sub prvAddDailyWaterHauls()
        If bDB Then
            ' A haul can only be added under a current daily summary row, because its key values
            ' come from that row; without one nothing is added.
            Dim drDailySummary As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()

            If Not drDailySummary Is Nothing Then
                ' The flag is set before AddNew, so the selection change caused by adding and
                ' positioning the row does not reload the gauge textboxes.
                m_bIsCrudOperOnWaterHauls = True

                ' The new row is made current (Mono's AddNew leaves Current where it was; the new
                ' row is the list's last one), so the next call returns it. The row then
                ' takes its property and date from the Daily Summary and gets the WTRHAUL and WH
                ' defaults.
                m_bsDailyWaterHauls.AddNew()
                m_bsDailyWaterHauls.Position = m_bsDailyWaterHauls.Count - 1

                Dim drDailyWaterHauls As DSWinPumperPal.DailyWaterHaulsRow = prvGetCurrentDailyWaterHaulsRow()
                drDailyWaterHauls.PropertyNumber = drDailySummary.PropertyNumber
                drDailyWaterHauls._Date = drDailySummary._Date
                drDailyWaterHauls.DispositionCode = "WTRHAUL"
                drDailyWaterHauls.TicketType = "WH"
                drDailyWaterHauls.TicketDate = drDailySummary._Date
                ' The combo text and the blank gauge textboxes match the defaults just written
                ' into the row, since the gauges are not bound.
                cboWaterTicketType.Text = "WATER HAUL"
                m_txtWaterHaulsOpenGaugeInch.Text = ""
                m_txtWaterHaulsOpenGaugeFeet.Text = ""
                m_txtWaterHaulsCloseGaugeInch.Text = ""
                m_txtWaterHaulsCloseGaugeFeet.Text = ""
                Me.cboWaterHaulTankNumber.Focus()
            End If
        End If
    End Sub

    'Clears water meter dataset
    Private Sub prvClearWaterMeter()
        m_dsWinPumperPal.DailyWaterMeter.Clear()
    End Sub

    'Executes functions when the DailyWaterHauls tab is selected
    Private Sub prvDailyWaterHaulsSelected()
        If bDB Then
            Dim drDailySummary As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()
            If Not drDailySummary Is Nothing Then
                If m_bIsDailyWaterHaulsSelected Then
                    prvLoadDailyWaterHauls(drDailySummary.PropertyNumber, drDailySummary._Date)
                End If
            End If
        End If

        m_bIsDailyWaterHaulsSelected = True
    End Sub

    'executes functions when the DailyWaterHauls tab is deselected
    Private Sub prvDailyWaterHaulsDeselected()
        m_bIsDailyWaterHaulsSelected = False
    End Sub

#End Region

#Region "Daily Disposition"

    'Sets Gauge Values when a new row is selected in the Daily Water Hauls data grid.
    Private Sub prvDataGridView_SelectionChanged()
        If Not m_bIsCrudOperOnWaterHauls Then
            Dim drDailyWaterHauls As DSWinPumperPal.DailyWaterHaulsRow = prvGetCurrentDailyWaterHaulsRow()

            If Not drDailyWaterHauls Is Nothing Then
                prvSetGaugeValuesInWaterHauls()
            End If
        End If
    End Sub

#End Region

#Region "DailyWaterMeter"

    'Enables the meter fields, and Bbls according to the Use Odometer field
    Public Sub prvEnableDailyWaterMeterControls()
        txtDailyWaterMeterReading.Enabled = True
        txtDailyWaterMeterFactor.Enabled = True
        m_dxErrorProvider.SetError(txtDailyWaterMeterReading, Nothing)
        If chkDailyWaterMeterUseOdometer.Checked Then
            txtDailyWaterMeterBbls.Enabled = False
        Else
            txtDailyWaterMeterBbls.Enabled = True
        End If
    End Sub

    'Load Daily Water Meter into Data Set
    Private Sub prvLoadDailyWaterMeter(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyWaterMeterTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.DailyWaterMeter.Clear()
            ' The tank number 0 and ticket "0" are the fixed key values that prvAddDailyWaterMeter
            ' gives every meter row, so this loads the one meter row for the property and date.
            _TableAdapter.FillByID(m_dsWinPumperPal.DailyWaterMeter, sPropertyNumber, dtmDate, 0, "0")
            ' The prior reading is filled in after the load, because it goes onto the row that the
            ' binding source now has as current.
            prvSetPreviousMeterReadingToDailyWaterMeter(sPropertyNumber, dtmDate)
        End If
    End Sub

    Private Sub prvSetPreviousMeterReadingToDailyWaterMeter(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            ' Only the meter row that the binding source has as current is updated, so this must
            ' run after that row is loaded or added. With no current row it does nothing.
            Dim drDailyWaterMeter As DSWinPumperPal.DailyWaterMeterRow = prvGetCurrentDailyWaterMeterRow()

            If Not drDailyWaterMeter Is Nothing Then
                Dim dtDailyWaterMeter As New DSWinPumperPal.DailyWaterMeterDataTable()
                Dim taDailyWaterMeter As New DSWinPumperPalTableAdapters.DailyWaterMeterTableAdapter()
                taDailyWaterMeter.Connection.ConnectionString = sConnString

                ' A separate table receives the previous meter record, so the dataset's own meter
                ' table keeps only today's row; the first row returned is taken as the prior one.
                taDailyWaterMeter.FillPreviousByID(dtDailyWaterMeter, sPropertyNumber, dtmDate)

                If dtDailyWaterMeter.Rows.Count <> 0 Then
                    Dim drDailyWaterMeterPrevious As DSWinPumperPal.DailyWaterMeterRow = dtDailyWaterMeter.Rows(0)

                    ' The prior record's reading and date are carried forward;
                    ' dtmPriorWaterMeterDate is left unchanged when no prior record exists.
                    drDailyWaterMeter.Item("PriorMtrReading") = drDailyWaterMeterPrevious.Item("MtrReading")
                    dtmPriorWaterMeterDate = CType(drDailyWaterMeterPrevious.Item("Date"), Date)
                    ' A null Bbls is taken to mean the day has not been entered yet, and only then
                    ' is the prior day's odometer choice inherited, so a choice already saved is
                    ' not overwritten.
                    If IsDBNull(drDailyWaterMeter("Bbls")) Then
                        drDailyWaterMeter("UseOdometer") = drDailyWaterMeterPrevious.Item("UseOdometer")
                    End If

                Else
                    drDailyWaterMeter.Item("PriorMtrReading") = DBNull.Value

                End If
            End If
        End If
    End Sub

    'Save Daily Water Meter Data Set
    Private Sub prvSaveDailyWaterMeter()
        If bDB Then
            ' Nothing is saved when no meter row is current.
            If m_bsDailyWaterMeter.Current Is Nothing Then
                Exit Sub
            End If

            m_bsDailyWaterMeter.EndEdit()

            'Check to see if there are any values - return without saving if none
            Dim bHasValues As Boolean = (Not IsDBNull(m_bsDailyWaterMeter.Current("Bbls")) And _
                MNDbl(m_bsDailyWaterMeter.Current("Bbls")) >= 0) Or _
                (Not IsDBNull(m_bsDailyWaterMeter.Current("MtrReading")) And _
                MNDbl(m_bsDailyWaterMeter.Current("MtrReading")) >= 0)

            If Not bHasValues Then
                Exit Sub
            End If

            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyWaterMeterTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString

            _TableAdapter.Update(m_dsWinPumperPal.DailyWaterMeter)
        End If
    End Sub

    Private Sub prvDeleteDailyWaterMeter()
        Dim drDailyWaterMeter As DSWinPumperPal.DailyWaterMeterRow = prvGetCurrentDailyWaterMeterRow()

        If Not drDailyWaterMeter Is Nothing Then
            ' The row is marked deleted even when bDB is false; in that case it stays marked in
            ' the table and no update is sent.
            drDailyWaterMeter.Delete()
            If bDB Then
                Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyWaterMeterTableAdapter()
                _TableAdapter.Connection.ConnectionString = sConnString
                _TableAdapter.Update(m_dsWinPumperPal.DailyWaterMeter)
            End If
        End If
    End Sub

    'Returns Water Meter row selected in data grid
    Private Function prvGetCurrentDailyWaterMeterRow() As DSWinPumperPal.DailyWaterMeterRow
        Dim drv As DataRowView
        Dim dr As DSWinPumperPal.DailyWaterMeterRow = Nothing

        Try
            drv = m_bsDailyWaterMeter.Current
            dr = drv.Row
        Catch ex As Exception
            dr = Nothing
        End Try

        Return dr
    End Function

    ''' <summary>
    ''' Same counting logic as prvCheckExistingWaterHaulsRow, run against the meter table: a null or
    ''' zero count means that no row exists.
    ''' </summary>
    Private Function prvCheckExistingWaterMeterRow(ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByVal nTankNumber As Integer, ByVal strTicketNumber As String)
        Dim bRowExists As Boolean = False
        Dim nCount As Integer?

        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyWaterMeterTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString

            nCount = _TableAdapter.CheckExistingWaterMeter(sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)

            Dim bRes As Nullable(Of Boolean) = nCount > 0
            Dim bFound As Nullable(Of Boolean) = If(nCount.HasValue, bRes, False)

            If bFound = True Then
                bRowExists = True
            End If
        End If

        Return bRowExists
    End Function

    'Add a row to the Water Meter data based on the calendar date in the Daily Summary
    Private Sub prvAddDailyWaterMeter(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            ' The table is cleared so the new row is its only row, which keeps it consistent with
            ' the one-meter-row-per-day key used by the load.
            m_dsWinPumperPal.DailyWaterMeter.Clear()
            Dim addRow As DSWinPumperPal.DailyWaterMeterRow = m_dsWinPumperPal.DailyWaterMeter.NewDailyWaterMeterRow()
            addRow.PropertyNumber = sPropertyNumber
            addRow._Date = dtmDate

            ' The fixed key values 0 and "0" must match those that prvLoadDailyWaterMeter and
            ' prvDailyWaterMeterSelected query with. UseOdometer starts as False and may be
            ' replaced by the prior day's value, since Bbls is still null.
            addRow.TankNumber = 0
            addRow.TicketNumber = "0"
            addRow.TicketDate = dtmDate
            addRow.TicketType = "0"
            addRow.DispositionCode = "WTRMTR"
            addRow.UseOdometer = False

            'Add the new row to the DailyWater Meter DataTable.  
            m_dsWinPumperPal.DailyWaterMeter.AddDailyWaterMeterRow(addRow)
            prvSetPreviousMeterReadingToDailyWaterMeter(sPropertyNumber, dtmDate)
            ' Mono's binding shows the prior reading set on the new row (in its label) only on a reset.
            m_bsDailyWaterMeter.ResetBindings(False)
        End If
    End Sub

    ''' <summary>
    ''' Only rows that are still mid-edit, that is, that hold a Proposed version, are compared, so
    ''' changes already committed by EndEdit are not reported. The first column whose proposed value
    ''' differs from its current one returns True.
    ''' </summary>
    Private Function prvCheckForChangesDailyWaterMeter() As Boolean
        Dim bHasChanges As Boolean = False

        For i As Integer = 0 To m_dsWinPumperPal.DailyWaterMeter.Rows.Count - 1
            Dim drCurrent As DataRow = m_dsWinPumperPal.DailyWaterMeter.Rows(i)

            If drCurrent.HasVersion(DataRowVersion.Proposed) Then
                ' Loop all the columns and compare values.
                For Each col As DataColumn In m_dsWinPumperPal.DailyWaterMeter.Columns
                    ' Object.Equals also treats DBNull against a value as a difference and two
                    ' DBNulls as equal.
                    If Object.Equals(drCurrent(col, DataRowVersion.Current), drCurrent(col, DataRowVersion.Proposed)) Then
                        bHasChanges = False
                    Else
                        bHasChanges = True
                        Return bHasChanges
                    End If
                Next

            Else
                bHasChanges = False
            End If
        Next

        Return bHasChanges
    End Function

    'Executes functions when the DailyWaterMeter tab is selected
    Private Sub prvDailyWaterMeterSelected()
        If bDB Then
            Dim drDailySummary As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()

            If Not drDailySummary Is Nothing Then
                'Load the DailyWaterMeter DataTable.  Create a new row if no row exists
                If Not prvCheckExistingWaterMeterRow(drDailySummary.PropertyNumber, drDailySummary._Date, 0, "0") Then
                    prvAddDailyWaterMeter(drDailySummary.PropertyNumber, drDailySummary._Date)
                Else
                    prvLoadDailyWaterMeter(drDailySummary.PropertyNumber, drDailySummary._Date)
                End If

                'Determine if "Show Load Water" indicator is on
                Dim drStatic As DSWinPumperPal.EquipmentDataCollectedRow = prvGetCurrentEquipmentDataCollectedRow()
                If drStatic IsNot Nothing Then
                    ' The ShowLoadWater setting of the current equipment row shows or hides the
                    ' load-water, water gravity and chlorides fields together. With no equipment
                    ' row, their visibility stays as it was.
                    If MNBln(drStatic!ShowLoadWater) Then
                        Me.lblLWTR.Visible = True
                        Me.txtLWTR.Visible = True
                        Me.lblWtrSpGr.Visible = True
                        Me.txtWtrSpGr2.Visible = True
                        Me.lblChlorides.Visible = True
                        Me.txtChlorides2.Visible = True
                    Else
                        Me.lblLWTR.Visible = False
                        Me.txtLWTR.Visible = False
                        Me.lblWtrSpGr.Visible = False
                        Me.txtWtrSpGr2.Visible = False
                        Me.lblChlorides.Visible = False
                        Me.txtChlorides2.Visible = False
                    End If
                End If
            End If
        End If

        'Handle tbgpres2 and upstream pres
        If cboProducingMethod_.Text = "INJECTION" Then
            Me.txtTbgPres2.Visible = True
            Me.lblTbgPres2.Visible = True
            Me.txtUpstreamPres.Visible = True
            Me.lblUpstreamPres.Visible = True
        Else
            Me.txtTbgPres2.Visible = False
            Me.lblTbgPres2.Visible = False
            Me.txtUpstreamPres.Visible = False
            Me.lblUpstreamPres.Visible = False
        End If

        m_bIsDailyWaterMeterSelected = True
    End Sub

    'Executes functions when the DailyWaterMeter tab is deselected
    Private Sub prvDailyWaterMeterDeselected()
        m_bIsDailyWaterMeterSelected = False
        ' Leaving the tab saves the meter row, subject to the has-values check in
        ' prvSaveDailyWaterMeter.
        prvSaveDailyWaterMeter()
    End Sub

#End Region

#Region "DailyDehydrator"

    'Load Daily Dehydrator into Data Set
    Private Sub prvLoadDailyDehydrator(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyDehydratorTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString
            ' The table is cleared before Fill so that only the dehydrator rows for this property
            ' and date remain; prvDailyDehydratorSelected relies on that to tell whether any
            ' exist.
            m_dsWinPumperPal.DailyDehydrator.Clear()
            _TableAdapter.FillByID(m_dsWinPumperPal.DailyDehydrator, sPropertyNumber, dtmDate)
        End If
    End Sub

    'Save Daily Dehydrator Data Set
    Private Sub prvSaveDailyDehydrator()
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyDehydratorTableAdapter()
            _TableAdapter.Connection.ConnectionString = sConnString
            ' EndEdit commits the grid's pending edit so that Update sends it.
            m_bsDehydrator.EndEdit()

            _TableAdapter.Update(m_dsWinPumperPal.DailyDehydrator)
        End If
    End Sub

    Private Sub prvDeleteDailyDehydrator()
        Dim drDailyDehydrator As DSWinPumperPal.DailyDehydratorRow = prvGetCurrentDailyDehydratorRow()

        If Not drDailyDehydrator Is Nothing Then
            ' The delete is saved at once, unlike the meter delete, which checks bDB inline; here
            ' the bDB check happens inside prvSaveDailyDehydrator.
            drDailyDehydrator.Delete()
            prvSaveDailyDehydrator()
        End If
    End Sub

    'Returns Dehydrator row selected in grid
    Private Function prvGetCurrentDailyDehydratorRow() As DSWinPumperPal.DailyDehydratorRow
        Dim drv As DataRowView
        Dim dr As DSWinPumperPal.DailyDehydratorRow = Nothing

        Try
            drv = m_bsDehydrator.Current
            dr = drv.Row
        Catch ex As Exception
            dr = Nothing
        End Try

        Return dr
    End Function

    'Add a new row to the Dehydrator data based on header information
    Private Sub prvAddDailyDehydrator(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim _TableAdapter As New DSWinPumperPalTableAdapters.DailyDehydratorTableAdapter()
            Dim addRow As DSWinPumperPal.DailyDehydratorRow

            _TableAdapter.Connection.ConnectionString = sConnString
            addRow = m_dsWinPumperPal.DailyDehydrator.NewDailyDehydratorRow()
            addRow.PropertyNumber = sPropertyNumber
            addRow._Date = dtmDate
            m_dsWinPumperPal.DailyDehydrator.AddDailyDehydratorRow(addRow)
            m_bsDehydrator.EndEdit()       'it would not work without this statement'
            _TableAdapter.Update(m_dsWinPumperPal.DailyDehydrator)
        End If
    End Sub

    'Executes functions when the DailyDehydrator tab is selected
    Private Sub prvDailyDehydratorSelected()
        Dim drDailySummary As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()

        If Not drDailySummary Is Nothing Then
            'Load the Dehydrator DataTable.  Create a new row if no row exists
            prvLoadDailyDehydrator(drDailySummary.PropertyNumber, drDailySummary._Date)

            ' After the load, an empty table means the day has no dehydrator record, so one is
            ' created. Each visit with a summary row therefore leaves a row in place.
            If m_dsWinPumperPal.DailyDehydrator.Count = 0 Then
                prvAddDailyDehydrator(drDailySummary.PropertyNumber, drDailySummary._Date)
            End If
            ' The selected flag is set only when a summary row exists, so selecting without a
            ' summary leaves it false.
            m_bIsDailyDehydratorSelected = True
        End If
    End Sub

    'Executes functions when the DailyDehydrator tab is deselected
    Private Sub prvDailyDehydratorDeselected()
        m_bIsDailyDehydratorSelected = False

        ' Leaving the tab saves any dehydrator edits unconditionally, with no has-values check
        ' like the one the meter save uses.
        prvSaveDailyDehydrator()
    End Sub

#End Region

End Class
