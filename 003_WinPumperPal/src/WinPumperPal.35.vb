Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    ' The editing combos of the tank grid's Type and Calc Method columns (gridEquipmentTanks_EditingControlShowing).
    Private m_gridEquipmentTanks_cboxType As ComboBox
    Private m_gridEquipmentTanks_cboxCalcMethod As ComboBox
    ' Set while the equipment date list is filled or moved by code, which is not a user's choice.
    Private m_bIsEquipmentDateLoading As Boolean

#Region "Equipment tab"

    ''' <summary>
    ''' The Equipment tab shows the sub-tab that was left selected, loaded for the current lease.
    ''' </summary>
    Private Sub prvEquipmentSelected()
        m_bIsEquipmentMenuActive = True

        Select Case m_tbEquipment.SelectedTabPageIndex
            Case 0 'Data Collected
                prvEquipmentDataCollectedSelected()
            Case 1 'Gas Meter
                prvEquipmentGasMeterSelected()
            Case 2 'Tank
                prvEquipmentTanksSelected()
            Case 3 'Pumping Unit
                prvEquipmentPumpingUnitSelected()
            Case 4 'Plunger
                prvEquipmentPlungerSelected()
            Case 5 'Compressor
                prvEquipmentCompressorSelected()
            Case 6 'Sub Pump
                prvEquipmentSubPumpSelected()
            Case 7 'Well
                prvEquipmentWellSelected()
            Case 8 'Notes
                prvEquipmentNotesSelected()
            Case 9 'Other
                prvEquipmentOtherSelected()
        End Select
    End Sub

    ''' <summary>
    ''' Leaving the Equipment tab leaves its sub-tab, which saves what was changed there.
    ''' </summary>
    Private Sub prvEquipmentDeselected()
        Select Case m_tbEquipment.SelectedTabPageIndex
            Case 0 'Data Collected
                prvEquipmentDataCollectedDeselected()
            Case 1 'Gas Meter
                prvEquipmentGasMeterDeselected()
            Case 2 'Tank
                prvEquipmentTanksDeselected()
            Case 3 'Pumping Unit
                prvEquipmentPumpingUnitDeselected()
            Case 4 'Plunger
                prvEquipmentPlungerDeselected()
            Case 5 'Compressor
                prvEquipmentCompressorDeselected()
            Case 6 'Sub Pump
                prvEquipmentSubPumpDeselected()
            Case 7 'Well
                prvEquipmentWellDeselected()
            Case 8 'Notes
                prvEquipmentNotesDeselected()
            Case 9 'Other
                prvEquipmentOtherDeselected()
        End Select

        m_bIsEquipmentMenuActive = False
    End Sub

    ''' <summary>
    ''' The dates on which the current lease has equipment (a gas meter record stands with every
    ''' data collected record). They fill the date lists of the Gas Meter and Tank sub-tabs.
    ''' </summary>
    Private Sub prvLoadEquipmentLookup()
        Dim bLoading As Boolean = m_bIsEquipmentDateLoading
        m_bIsEquipmentDateLoading = True
        Try
            m_dsWinPumperPal.EquipmentGasMeterLookup.Clear()
            If bDB And Not IsNothing2(m_sPropertyNumber) Then
                Dim ta As New DSWinPumperPalTableAdapters.EquipmentGasMeterLookupTableAdapter
                ta.Connection.ConnectionString = sConnString
                ta.FillByLease(m_dsWinPumperPal.EquipmentGasMeterLookup, m_sPropertyNumber)
            End If
        Finally
            m_bIsEquipmentDateLoading = bLoading
        End Try
    End Sub

#End Region

#Region "Data Collected, Gas Meter and Tank (one dated set)"

    Private Sub prvEquipmentDataCollectedSelected()
        prvShowEquipmentTables()
        m_gboxRequiredWelltest.Visible = m_cboxWellTest.Checked
        m_bIsEquipmentDataCollectedSelected = True
    End Sub

    Private Sub prvEquipmentDataCollectedDeselected()
        prvSaveEquipmentTablesChanged(True)
        m_bIsEquipmentDataCollectedSelected = False
    End Sub

    Private Sub prvEquipmentGasMeterSelected()
        prvShowEquipmentTables()
        m_bIsEquipmentGasMeterSelected = True
    End Sub

    Private Sub prvEquipmentGasMeterDeselected()
        prvSaveEquipmentTablesChanged(True)
        m_bIsEquipmentGasMeterSelected = False
    End Sub

    Private Sub prvEquipmentTanksSelected()
        prvShowEquipmentTables()
        m_bIsEquipmentTanksSelected = True
    End Sub

    Private Sub prvEquipmentTanksDeselected()
        prvSaveEquipmentTablesChanged(True)
        m_bIsEquipmentTanksSelected = False
    End Sub

    ''' <summary>
    ''' Pending changes of the shown set are saved, after the usual question, when its sub-tab is
    ''' left (tpEquip_Validating has already saved them when the page lost the focus). With
    ''' EquipSaveDatePrompt on, leaving the sub-tab (bLeaving) saves only through
    ''' tpEquip_Validating's date branch, which asks the date: here when it has not run for the
    ''' page yet (it clears the page's flag when it runs).
    ''' </summary>
    Private Sub prvSaveEquipmentTablesChanged(Optional ByVal bLeaving As Boolean = False)
        If bLeaving And bEquipSaveDatePrompt Then
            If m_bIsEquipmentDataCollectedSelected Or m_bIsEquipmentGasMeterSelected Or m_bIsEquipmentTanksSelected Then tpEquip_Validating(Me, New System.ComponentModel.CancelEventArgs)
        ElseIf m_bsEquipmentDataCollected.Count > 0 AndAlso prvCheckForChangesEquipment() Then
            prvSaveEquipmentTables(True)
        End If
    End Sub

    ''' <summary>
    ''' Reloads the lease's equipment dates and shows the set of the date shown before, or, for
    ''' another lease, the set in effect on the daily date.
    ''' </summary>
    Private Sub prvShowEquipmentTables()
        Dim dtmEquipDate As Date = prvGetSelectedEquipmentDateValue()
        prvLoadEquipmentLookup()
        prvShowEquipmentDate(dtmEquipDate)
    End Sub

    ''' <summary>
    ''' Selects dtmEquipDate in the equipment date list (or, when the lease has no set on that
    ''' date, the latest set on or before the daily date, else the latest one) and loads that set.
    ''' </summary>
    Private Sub prvShowEquipmentDate(ByVal dtmEquipDate As Date)
        Dim i As Integer = m_bsEquipmentGasMeterLookup.Find("Date", dtmEquipDate)
        If i < 0 Then
            ' The list runs from the newest date down.
            For i = 0 To m_bsEquipmentGasMeterLookup.Count - 1
                If CDate(m_bsEquipmentGasMeterLookup(i)("Date")) <= m_dtmDate Then Exit For
            Next
            If i >= m_bsEquipmentGasMeterLookup.Count Then i = 0
        End If
        If m_bsEquipmentGasMeterLookup.Count > 0 Then
            m_bIsEquipmentDateLoading = True
            Try
                m_bsEquipmentGasMeterLookup.Position = i
            Finally
                m_bIsEquipmentDateLoading = False
            End Try
            prvLoadEquipmentTables(prvGetSelectedEquipmentDateValue())
        Else
            prvLoadEquipmentTables(Nothing)
        End If

        prvCalcBetaRatio()
        prvEnableEquipGasMeterControls()
        prvEnableEquipmentTanksRows()
    End Sub

    ''' <summary>
    ''' Reloads the shown set from the database (a declined save in prvSaveEquipmentTables).
    ''' </summary>
    Private Sub prvLoadEquipmentTables()
        If m_bsEquipmentGasMeterLookup.Count > 0 Then
            prvLoadEquipmentTables(prvGetSelectedEquipmentDateValue())
        Else
            prvLoadEquipmentTables(Nothing)
        End If
        prvEnableEquipmentTanksRows()
    End Sub

    ''' <summary>
    ''' The date chosen in the equipment date list, Date.MinValue when it lists none.
    ''' </summary>
    Private Function prvGetSelectedEquipmentDateValue() As Date
        If m_bsEquipmentGasMeterLookup.Current Is Nothing Then Return Date.MinValue
        Return CDate(m_bsEquipmentGasMeterLookup.Current("Date"))
    End Function

    ''' <summary>
    ''' True when the shown set (data collected, gas meter, tanks) holds a change not yet saved.
    ''' </summary>
    Private Function prvCheckForChangesEquipment() As Boolean
        m_bsEquipmentDataCollected.EndEdit()
        m_bsEquipmentGasMeter.EndEdit()
        grdEquipTanks.EndEdit()
        m_bsEquipmentTank.EndEdit()

        For Each dt As DataTable In New DataTable() {m_dsWinPumperPal.EquipmentDataCollected, m_dsWinPumperPal.EquipmentGasMeter, m_dsWinPumperPal.EquipmentTank}
            For Each dr As DataRow In dt.Rows
                Select Case dr.RowState
                    Case DataRowState.Added, DataRowState.Deleted
                        Return True
                    Case DataRowState.Modified
                        If DataRowCheckModified(dr) Then Return True
                End Select
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' A data collected record has to collect something: with no data type checked the lease
    ''' would have no daily page to enter.
    ''' </summary>
    Public Function ValidateEquipDataCollected() As Boolean
        Dim dr As DSWinPumperPal.EquipmentDataCollectedRow = prvGetCurrentEquipmentDataCollectedRow()
        If dr Is Nothing Then Return True
        For Each sColumn As String In New String() {"EquipDatGasMeter", "EquipDatTanks", "EquipDatWellhead", "EquipDatRunTickets", "EquipDatWaterHauls", "EquipDatWaterMeter", _
                                                     "EquipDatCompressor", "EquipDatPlunger", "EquipDatDehydrator", "EquipDatWellTest", "EquipDatStatus", "EquipDatOther"}
            If MNBln(dr(sColumn)) Then Return True
        Next
        ErrMsg("Check at least one type of data collected for this lease", sApp)
        Return False
    End Function

    ''' <summary>
    ''' Copies of the shown set (data collected, gas meter and tank rows) dated dtmEquipDate, for
    ''' prvSaveEquipmentTables2. The shown rows go back to their saved values: their edits now
    ''' belong to the set of the new date.
    ''' </summary>
    Private Sub prvChangeEquipDate(ByVal dtmEquipDate As Date, _
                                   ByRef drDataCollected As DSWinPumperPal.EquipmentDataCollectedRow, _
                                   ByRef drGasMeter As DSWinPumperPal.EquipmentGasMeterRow, _
                                   ByRef dtTanks As DSWinPumperPal.EquipmentTankDataTable)
        Dim dtDataCollected As New DSWinPumperPal.EquipmentDataCollectedDataTable
        Dim dtGasMeter As New DSWinPumperPal.EquipmentGasMeterDataTable
        Dim drCurrent As DataRow

        prvCheckForChangesEquipment()   ' ends the pending edits

        drCurrent = prvGetCurrentEquipmentDataCollectedRow()
        If drCurrent IsNot Nothing Then
            drDataCollected = CType(CloneDataRow(dtDataCollected, drCurrent), DSWinPumperPal.EquipmentDataCollectedRow)
            drDataCollected._Date = dtmEquipDate
            dtDataCollected.AddEquipmentDataCollectedRow(drDataCollected)
        End If

        drCurrent = prvGetCurrentEquipmentGasMeterRow()
        If drCurrent IsNot Nothing Then
            drGasMeter = CType(CloneDataRow(dtGasMeter, drCurrent), DSWinPumperPal.EquipmentGasMeterRow)
            drGasMeter._Date = dtmEquipDate
            dtGasMeter.AddEquipmentGasMeterRow(drGasMeter)
        End If

        dtTanks = New DSWinPumperPal.EquipmentTankDataTable
        For Each drCurrent In m_dsWinPumperPal.EquipmentTank.Rows
            If drCurrent.RowState <> DataRowState.Deleted Then
                Dim drTank As DSWinPumperPal.EquipmentTankRow = CType(CloneDataRow(dtTanks, drCurrent), DSWinPumperPal.EquipmentTankRow)
                drTank._Date = dtmEquipDate
                dtTanks.AddEquipmentTankRow(drTank)
            End If
        Next

        m_dsWinPumperPal.EquipmentDataCollected.RejectChanges()
        m_dsWinPumperPal.EquipmentGasMeter.RejectChanges()
        m_dsWinPumperPal.EquipmentTank.RejectChanges()

        ' The new date is chosen in the date list, so its set is shown when it has been saved.
        m_bIsEquipmentDateLoading = True
        Try
            If m_bsEquipmentGasMeterLookup.Find("Date", dtmEquipDate) < 0 Then
                Dim drLookup As DataRow = m_dsWinPumperPal.EquipmentGasMeterLookup.NewRow()
                drLookup("Date") = dtmEquipDate
                m_dsWinPumperPal.EquipmentGasMeterLookup.Rows.Add(drLookup)
            End If
            m_bsEquipmentGasMeterLookup.Position = m_bsEquipmentGasMeterLookup.Find("Date", dtmEquipDate)
        Finally
            m_bIsEquipmentDateLoading = False
        End Try
    End Sub

    ''' <summary>
    ''' Writes a data collected row: over the stored record of its lease and date, or as a new one.
    ''' </summary>
    Private Sub InsertUpdateEquipDataCollected(ByVal drDataCollected As DSWinPumperPal.EquipmentDataCollectedRow)
        If drDataCollected Is Nothing OrElse drDataCollected.RowState = DataRowState.Deleted Then Exit Sub
        Dim ta As New DSWinPumperPalTableAdapters.EquipmentDataCollectedTableAdapter
        Dim dt As New DSWinPumperPal.EquipmentDataCollectedDataTable
        ta.Connection.ConnectionString = sConnString
        ta.FillByID(dt, drDataCollected.PropertyNumber, drDataCollected._Date)
        prvInsertUpdateRow(dt, If(dt.Rows.Count > 0, dt.Rows(0), Nothing), drDataCollected)
        ta.Update(dt)
    End Sub

    Private Sub InsertUpdateEquipGasMeter(ByVal drGasMeter As DSWinPumperPal.EquipmentGasMeterRow)
        If drGasMeter Is Nothing OrElse drGasMeter.RowState = DataRowState.Deleted Then Exit Sub
        Dim ta As New DSWinPumperPalTableAdapters.EquipmentGasMeterTableAdapter
        Dim dt As New DSWinPumperPal.EquipmentGasMeterDataTable
        ta.Connection.ConnectionString = sConnString
        ta.FillByID(dt, drGasMeter.PropertyNumber, drGasMeter._Date)
        prvInsertUpdateRow(dt, If(dt.Rows.Count > 0, dt.Rows(0), Nothing), drGasMeter)
        ta.Update(dt)
    End Sub

    ''' <summary>
    ''' Writes the tank rows of one lease and date, each over the stored tank of its number or as
    ''' a new one.
    ''' </summary>
    Private Sub InsertUpdateEquipTanks(ByVal dtTanks As DSWinPumperPal.EquipmentTankDataTable)
        If dtTanks Is Nothing OrElse dtTanks.Rows.Count = 0 Then Exit Sub
        Dim ta As New DSWinPumperPalTableAdapters.EquipmentTankTableAdapter
        Dim dt As New DSWinPumperPal.EquipmentTankDataTable
        Dim drFirst As DSWinPumperPal.EquipmentTankRow = dtTanks(0)
        ta.Connection.ConnectionString = sConnString
        ta.FillBy(dt, drFirst.PropertyNumber, drFirst._Date)

        For Each drTank As DSWinPumperPal.EquipmentTankRow In dtTanks.Rows
            If drTank.RowState <> DataRowState.Deleted Then
                Dim drStored As DataRow = Nothing
                For Each dr As DataRow In dt.Rows
                    If MNInt(dr("TankNo")) = drTank.TankNo Then drStored = dr
                Next
                prvInsertUpdateRow(dt, drStored, drTank)
            End If
        Next
        ta.Update(dt)
    End Sub

    ''' <summary>
    ''' Sets the values of drSource on drStored, a row of dt read from the database, or on a new
    ''' row of dt when there is none.
    ''' </summary>
    Private Sub prvInsertUpdateRow(ByVal dt As DataTable, ByVal drStored As DataRow, ByVal drSource As DataRow)
        If drStored Is Nothing Then
            dt.Rows.Add(CloneDataRow(dt, drSource))
        Else
            For Each dc As DataColumn In dt.Columns
                If Not dc.ReadOnly AndAlso dc.Expression = "" Then drStored(dc.ColumnName) = drSource(dc.ColumnName)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Add: a new set on a date asked for, cloned from the shown one (12 blank tanks and a gas
    ''' meter of type &lt;None&gt; when the lease has none yet), is saved and shown.
    ''' </summary>
    Private Sub prvAddEquipmentTables()
        Dim dtmEquipDate As Date
        Dim arrTanks As ArrayList

        If Not bDB Or IsNothing2(m_sPropertyNumber) Then Exit Sub
        prvSaveEquipmentTablesChanged()
        If Not prvGetNewEquipmentDate("EquipmentDataCollected", dtmEquipDate) Then Exit Sub

        arrTanks = prvGetTanksByEquipment(m_sPropertyNumber, prvGetSelectedEquipmentDateValue())
        prvAddCloneEquipmentDataCollected(m_sPropertyNumber, dtmEquipDate)
        prvAddCloneEquipmentGasMeter(m_sPropertyNumber, dtmEquipDate)
        prvCloneEquipmentTanks(arrTanks, prvAddEquipmentTanks(m_sPropertyNumber, dtmEquipDate))
        prvSaveEquipmentTables(False)

        prvLoadEquipmentLookup()
        prvShowEquipmentDate(dtmEquipDate)
    End Sub

    ''' <summary>
    ''' Asks the date of a new equipment record. It may not lie after today, nor on a date for
    ''' which sTable already holds a record of the lease.
    ''' </summary>
    Private Function prvGetNewEquipmentDate(ByVal sTable As String, ByRef dtmEquipDate As Date) As Boolean
        Dim dfrmDate As New dfrmEquipmentDate2
        dfrmDate.EquipmentDate = dtmNow
        If dfrmDate.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return False

        dtmEquipDate = dfrmDate.EquipmentDate.Date
        If dtmEquipDate > dtmNow Then
            ErrMsg("Equipment Date can not be greater than the current date", "")
            Return False
        End If
        If prvCheckExisting(sTable, m_sPropertyNumber, dtmEquipDate, sConnString) Then
            InfoMsg("Equipment already exists on '" & Sd(dtmEquipDate) & "'", sApp)
            Return False
        End If
        Return True
    End Function

    Private Sub btnAddGasMeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddGasMeter.Click, btnAddTanks.Click
        Try
            prvAddEquipmentTables()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnSaveDataCollected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDataCollected.Click
        Try
            If ValidateEquipDataCollected() Then prvSaveEquipmentTables(False)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    Private Sub btnSaveGasMeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveGasMeter.Click, btnSaveTanks.Click
        Try
            grdEquipTanks.EndEdit()
            prvSaveEquipmentTables(False)
            prvCalcBetaRatio()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' A date chosen in the Gas Meter or Tank date list shows the set of that date, after the
    ''' pending changes of the shown one are saved or declined. Both lists run on one binding
    ''' source, so only the list of the sub-tab in use acts.
    ''' </summary>
    Private Sub cboEquipDateGasMeter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipDateGasMeter.SelectedIndexChanged, cboEquipDateTanks.SelectedIndexChanged
        If m_bIsEquipmentDateLoading Then Exit Sub
        If (sender Is cboEquipDateGasMeter And m_bIsEquipmentGasMeterSelected) Or (sender Is cboEquipDateTanks And m_bIsEquipmentTanksSelected) Then
            Try
                Dim dtmEquipDate As Date = prvGetSelectedEquipmentDateValue()
                prvSaveEquipmentTablesChanged()
                prvShowEquipmentDate(dtmEquipDate)
            Catch ex As Exception
                ErrMsg(ex, sApp)
            End Try
        End If
    End Sub

#End Region

#Region "Gas meter and pumping unit controls"

    ''' <summary>
    ''' Enables what the meter type uses. Chart meters (LINEAR, SQ ROOT) have an orifice plate and
    ''' a coefficient that can be calculated from it (ADVANCED also from the average flowing
    ''' conditions); SQ ROOT charts have ranges. A displacement meter has only its factor, an
    ''' electronic one gives the rate itself. Yellow marks what the calculation needs.
    ''' </summary>
    Private Sub prvEnableEquipGasMeterControls()
        Dim sChartType As String = MNStr(cboEquipGasMeterType.SelectedValue)
        Dim bMeter As Boolean = Not (sChartType = "" Or sChartType = "<None>")
        Dim bChart As Boolean = (sChartType = "LINEAR" Or sChartType = "SQ ROOT")
        Dim bCalcCoef As Boolean = bChart And chkEquipGasMeterCalcCoef.Checked
        Dim bAdvanced As Boolean = bCalcCoef And cboEquipGasMeterCalcType.Text = "ADVANCED"

        txtEquipGasMeterMeterNo.Enabled = bMeter
        txtEquipGasMeterBTUFactor.Enabled = bMeter
        txtEquipGasMeterCoefficient.Enabled = bMeter And sChartType <> "ELECT"
        txtEquipGasMeterPatmAdd.Enabled = bChart
        txtEquipGasMeterLPRange.Enabled = (sChartType = "SQ ROOT")
        txtEquipGasMeterDiffRange.Enabled = (sChartType = "SQ ROOT")

        chkEquipGasMeterCalcCoef.Enabled = bChart
        cboEquipGasMeterCalcType.Enabled = bCalcCoef
        btnEquipGasMeterCalcCoef.Enabled = bCalcCoef
        txtEquipGasMeterTubeDia.Enabled = bChart
        txtEquipGasMeterPlateSize.Enabled = bChart
        cboEquipGasMeterTapType.Enabled = bCalcCoef
        txtEquipGasMeterPresBase.Enabled = bCalcCoef
        txtEquipGasMeterTempBase.Enabled = bCalcCoef
        grpGasProp.Enabled = bCalcCoef
        txtEquipGasMeterLinePres.Enabled = bAdvanced
        txtEquipGasMeterDiff.Enabled = bAdvanced
        txtEquipGasMeterTempAvg.Enabled = bAdvanced

        ' A calculated coefficient is not typed in.
        txtEquipGasMeterCoefficient.Properties.ReadOnly = bCalcCoef
        For Each ctl As Control In New Control() {txtEquipGasMeterCoefficient, txtEquipGasMeterLPRange, txtEquipGasMeterDiffRange, txtEquipGasMeterTubeDia, _
                                                  txtEquipGasMeterPlateSize, cboEquipGasMeterTapType, txtEquipGasMeterPresBase, txtEquipGasMeterTempBase, _
                                                  txtEquipGasMeterSpecificGravity, txtEquipGasMeterLinePres, txtEquipGasMeterDiff}
            ctl.BackColor = SystemColors.Window
        Next
        If bCalcCoef Then
            For Each ctl As Control In New Control() {txtEquipGasMeterTubeDia, txtEquipGasMeterPlateSize, cboEquipGasMeterTapType, txtEquipGasMeterPresBase, _
                                                      txtEquipGasMeterTempBase, txtEquipGasMeterSpecificGravity}
                ctl.BackColor = Color.Yellow
            Next
        ElseIf txtEquipGasMeterCoefficient.Enabled Then
            txtEquipGasMeterCoefficient.BackColor = Color.Yellow
        End If
        If bCalcCoef And sChartType = "SQ ROOT" Then
            txtEquipGasMeterLPRange.BackColor = Color.Yellow
            txtEquipGasMeterDiffRange.BackColor = Color.Yellow
        End If
        If bAdvanced Then
            txtEquipGasMeterLinePres.BackColor = Color.Yellow
            txtEquipGasMeterDiff.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' As prvEnableEquipCompressorDriverControls for the pumping unit's driver: an electric motor
    ''' burns no fuel; a gas engine needs its fuel basis (MMBTU/BHP-HR by default, with .008 as the
    ''' rate and the horsepower then needed) and rate.
    ''' </summary>
    Public Sub prvEnableEquipPumpingUnitDriverControls()
        Select Case cboEquipPumpingUnitDriverType.Text
            Case "ELECTRIC"
                txtPumpingUnitDriverFuelRate.Enabled = False
                cboEquipPumpingUnitFuelBasis.Enabled = False
                dtpPumpingUnitDriverLastOilChange.Enabled = False

                txtPumpingUnitDriverFuelRate.EditValue = DBNull.Value
                cboEquipPumpingUnitFuelBasis.EditValue = DBNull.Value
                dtpPumpingUnitDriverLastOilChange.EditValue = DBNull.Value

                txtPumpingUnitDriverFuelRate.BackColor = SystemColors.Control
                cboEquipPumpingUnitFuelBasis.BackColor = SystemColors.Control
                txtPumpingUnitDriverHP.BackColor = SystemColors.Window

            Case "GAS"
                txtPumpingUnitDriverFuelRate.Enabled = True
                cboEquipPumpingUnitFuelBasis.Enabled = True
                dtpPumpingUnitDriverLastOilChange.Enabled = True

                If IsNothing2(cboEquipPumpingUnitFuelBasis.Text) Then
                    cboEquipPumpingUnitFuelBasis.Text = "MMBTU/BHP-HR"
                End If

                If cboEquipPumpingUnitFuelBasis.Text = "MMBTU/BHP-HR" Then
                    txtPumpingUnitDriverHP.BackColor = Color.Yellow
                    If IsNothing2(txtPumpingUnitDriverFuelRate.Text) Then
                        txtPumpingUnitDriverFuelRate.Text = ".008"
                    End If
                Else
                    txtPumpingUnitDriverHP.BackColor = SystemColors.Window
                End If

                txtPumpingUnitDriverFuelRate.BackColor = Color.Yellow
                cboEquipPumpingUnitFuelBasis.BackColor = Color.Yellow

            Case Else
        End Select
    End Sub

#End Region

#Region "Tank grid"

    ''' <summary>
    ''' Each tank row is editable as its type and calculation method allow; a tank of no type is
    ''' locked.
    ''' </summary>
    Private Sub prvEnableEquipmentTanksRows()
        For nRow As Integer = 0 To grdEquipTanks.Rows.Count - 1
            If MNStr(grdEquipTanks.Rows(nRow).Cells("Type").Value) = "<None>" Then
                prvDisableEquipmentTanksFields(nRow)
            Else
                prvEnableFieldsByCalcMethod(MNStr(grdEquipTanks.Rows(nRow).Cells("CalcMethod").Value), nRow)
            End If
        Next
    End Sub

    ''' <summary>
    ''' A tank given no type is reset and locked; given a type, it is opened up for its method and
    ''' its volume worked out again.
    ''' </summary>
    Private Sub prvTypeComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cbo As ComboBox = TryCast(sender, ComboBox)
        Dim cell As DataGridViewCell = grdEquipTanks.CurrentCell
        If cbo Is Nothing OrElse cell Is Nothing OrElse cell.ColumnIndex <> grdEquipTanks.Columns("Type").Index Then Exit Sub
        Dim sType As String = MNStr(cbo.SelectedValue)
        ' The combo is also set to the cell's own value when editing starts.
        If sType = "" Or sType = MNStr(cell.Value) Then Exit Sub

        If sType = "<None>" Then
            prvResetTanksFieldsValue(cell.RowIndex)
            prvDisableEquipmentTanksFields(cell.RowIndex)
        Else
            Dim sCalcMethod As String = MNStr(grdEquipTanks.Rows(cell.RowIndex).Cells("CalcMethod").Value)
            prvEnableFieldsByCalcMethod(sCalcMethod, cell.RowIndex)
            prvTankCalcRow(cell.RowIndex, sType, sCalcMethod)
        End If
    End Sub

    ''' <summary>
    ''' Another calculation method opens the tank's fields for it and works out its rate and
    ''' volume afresh.
    ''' </summary>
    Private Sub prvCalcMethodComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cbo As ComboBox = TryCast(sender, ComboBox)
        Dim cell As DataGridViewCell = grdEquipTanks.CurrentCell
        If cbo Is Nothing OrElse cell Is Nothing OrElse cell.ColumnIndex <> grdEquipTanks.Columns("CalcMethod").Index Then Exit Sub
        Dim sCalcMethod As String = MNStr(cbo.SelectedValue)
        If sCalcMethod = "" Or sCalcMethod = MNStr(cell.Value) Then Exit Sub

        prvEnableFieldsByCalcMethod(sCalcMethod, cell.RowIndex)
        prvResetTanksCalculatingFields(cell.RowIndex)
        prvTankCalcRow(cell.RowIndex, MNStr(grdEquipTanks.Rows(cell.RowIndex).Cells("Type").Value), sCalcMethod)
    End Sub

    Private Sub prvTankCalcRow(ByVal nRow As Integer, ByVal sType As String, ByVal sCalcMethod As String)
        Dim dWidth, dHeight, dBarrelsPerInch As Decimal
        prvConvertToPositiveDecimal(grdEquipTanks.Rows(nRow).Cells("Width2").Value, dWidth)
        prvConvertToPositiveDecimal(grdEquipTanks.Rows(nRow).Cells("Height2").Value, dHeight)
        prvConvertToPositiveDecimal(grdEquipTanks.Rows(nRow).Cells("BarrelsPerInch").Value, dBarrelsPerInch)
        prvTankCalc(dWidth, dHeight, dBarrelsPerInch, sCalcMethod, nRow, sType)
    End Sub

    Private Sub grdEquipTanks_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles grdEquipTanks.CellValidating
        prvGridEquipmentTanks_CellValidating(sender, e)
    End Sub

    ''' <summary>
    ''' The Strap button of a tank opens its strap table (dfrmTankTable edits the current tank).
    ''' </summary>
    Private Sub grdEquipTanks_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEquipTanks.CellContentClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> grdEquipTanks.Columns("TankStrap").Index Then Exit Sub
        ' A tank of no type has its strap locked.
        If grdEquipTanks.Rows(e.RowIndex).Cells("TankStrap").ReadOnly Then Exit Sub
        Try
            grdEquipTanks.EndEdit()
            m_bsEquipmentTank.Position = e.RowIndex
            Dim frm As New dfrmTankTable
            frm.ShowDialog()
            m_bsEquipmentTank.ResetBindings(False)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

#End Region

End Class
