Imports WinPumperPal.modMain
Imports System.Data.SqlServerCe
Imports WinPumperPal_DataAccessPkg



Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    Friend WithEvents m_bsEquipmentGasMeter As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsEquipmentDataCollected As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsEquipmentOther As System.Windows.Forms.BindingSource
    Friend WithEvents m_bsEquipmentTank As System.Windows.Forms.BindingSource
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CalcVolume As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Events - Methods/Functions - Equipment Other Tab"

    ''' <summary>
    ''' Loads the data first so the count check below sees the freshly loaded rows. With no rows,
    ''' the group and both buttons are disabled because there is no record to edit, save or delete.
    ''' </summary>
    Private Sub prvEquipmentOtherSelected()
        '--- load all of the data for the card ---
        prvLoadEquipmentOther()

        '--- set a flag ---
        m_bIsEquipmentOtherSelected = True

        If m_bsEquipmentOther.Count = 0 Then
            grpEquipOther.Enabled = False
            btnDeleteEquipOther.Enabled = False
            btnSaveEquipOther.Enabled = False
        Else
            ' Current is a DataRowView, so the date is read by column name and handed to the date
            ' lookup as its value.
            cboEquipmentOtherDate.EditValue = m_bsEquipmentOther.Current("Date")
            grpEquipOther.Enabled = True
            btnDeleteEquipOther.Enabled = True
            btnSaveEquipOther.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Saves before the flag is cleared, so edits made on the tab are written when the tab is left.
    ''' </summary>
    Private Sub prvEquipmentOtherDeselected()
        '--- save the data ---
        prvSaveEquipmentOther(True)

        '--- set a flag ---
        m_bIsEquipmentOtherSelected = False
    End Sub

    ''' <summary>
    ''' Returns True only when the gas meter count for this property and date is above zero.
    ''' </summary>
    Private Function prvCheckExistingEquipment(sPropertyNumber As String, dtmEquipDate As Date) As Boolean
        '--- init a return value ---
        Dim bFound As Boolean = False

        ' Only the gas meter table is queried, so other equipment on that date does not make this
        ' return True. When bDB is not True, nothing is queried and the result is always False.
        If bDB = True Then
            '--- SqlCE database ---
            Dim taGasMeter As New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentGasMeterTableAdapter()
            ' The adapter's connection string is replaced before the query, so the count comes
            ' from the database named by sConnString.
            taGasMeter.Connection.ConnectionString = sConnString
            Dim nCount As Integer? = taGasMeter.CheckExistEquipmentGasMeter(sPropertyNumber, dtmEquipDate)
            ' A Nothing count maps to Nothing here and then to False below, so a missing result
            ' counts as no equipment. Any count above zero counts as found: 0 gives False and 3
            ' gives True.
            Dim bFoundGasMeter As Boolean? = If(nCount Is Nothing, Nothing, nCount > 0)
            Dim bGasMeterExists As Boolean? = If(nCount Is Nothing, False, bFoundGasMeter)
            If bGasMeterExists = True Then bFound = True
        End If

        '--- return a value ---
        Return bFound
    End Function

    ''' <summary>
    ''' Copies the current row to a new date when there is one; otherwise it adds a blank row for
    ''' the property. The row goes straight into the table rather than through the binding source's
    ''' AddNew, so ResetBindings is what makes the form show it.
    ''' </summary>
    Private Sub prvAddCloneEquipmentDataCollected(sPropertyNumber As String, dtmEquipDate As Date)
        '--- init an object to store the data ---
        Dim drClone As DSWinPumperPal.EquipmentDataCollectedRow = Nothing

        '--- clone the current record ---
        drClone = prvCloneCurrentEquipmentDataCollectedRow()

        ' A blank row gets only PropertyNumber and _Date; its other columns stay at the table's
        ' defaults. In the clone branch sPropertyNumber is not applied and only the date is
        ' replaced, so the new row keeps whatever PropertyNumber the clone holds.
        If drClone Is Nothing Then
            '--- add a new record ---
            drClone = m_dsWinPumperPal.EquipmentDataCollected.NewEquipmentDataCollectedRow()

            '--- set the values on the record ---
            drClone.PropertyNumber = sPropertyNumber
            ' The typed property for the Date column is named _Date because Date is a Visual Basic
            ' keyword. Untyped access, as in prvEquipmentOtherSelected, uses the name "Date".
            drClone._Date = dtmEquipDate
        Else
            '--- set the values on the record ---
            drClone._Date = dtmEquipDate
        End If

        '--- add the record ---
        m_dsWinPumperPal.EquipmentDataCollected.AddEquipmentDataCollectedRow(drClone)

        '--- refresh the data-aware form ---
        m_bsEquipmentDataCollected.ResetBindings(False)
        m_bsEquipmentDataCollected.EndEdit()
    End Sub

    Private Sub prvAddCloneEquipmentGasMeter(sPropertyNumber As String, dtmEquipDate As Date)
        '--- init an object to store the data ---
        Dim drClone As DSWinPumperPal.EquipmentGasMeterRow = Nothing

        '--- clone the current record ---
        drClone = prvCloneCurrentEquipmentGasMeterRow()

        If drClone Is Nothing Then
            '--- add a new record ---
            drClone = m_dsWinPumperPal.EquipmentGasMeter.NewEquipmentGasMeterRow()

            '--- set the values on the record ---
            drClone.PropertyNumber = sPropertyNumber
            drClone._Date = dtmEquipDate
            ' Only a blank gas meter gets "<None>"; a cloned one keeps its copied GasMeterType.
            drClone.GasMeterType = "<None>"
        Else
            '--- set the values on the record ---
            drClone._Date = dtmEquipDate
        End If

        '--- add the record ---
        m_dsWinPumperPal.EquipmentGasMeter.AddEquipmentGasMeterRow(drClone)

        '--- refresh the data-aware form ---
        m_bsEquipmentGasMeter.ResetBindings(False)
        m_bsEquipmentGasMeter.EndEdit()
    End Sub

    Private Sub prvAddCloneEquipmentPlunger(sPropertyNumber As String, dtmEquipDate As Date)
        '--- init an object to store the data ---
        Dim drClone As DSWinPumperPal.EquipmentPlungerRow = Nothing

        '--- clone the current record ---
        drClone = prvCloneCurrentEquipmentPlungerRow()

        If drClone Is Nothing Then
            '--- add a new record ---
            drClone = m_dsWinPumperPal.EquipmentPlunger.NewEquipmentPlungerRow()

            '--- set the values on the record ---
            drClone.PropertyNumber = sPropertyNumber
            drClone._Date = dtmEquipDate
        Else
            '--- set the values on the record ---
            drClone._Date = dtmEquipDate
        End If

        '--- add the record ---
        m_dsWinPumperPal.EquipmentPlunger.AddEquipmentPlungerRow(drClone)

        '--- refresh the data-aware form ---
        m_bsEquipmentPlunger.ResetBindings(False)
        m_bsEquipmentPlunger.EndEdit()
    End Sub

    Private Sub prvAddCloneEquipmentPumpingUnit(sPropertyNumber As String, dtmEquipDate As Date)
        '--- init an object to store the data ---
        Dim drClone As DSWinPumperPal.EquipmentPumpingUnitRow = Nothing

        '--- clone the current record ---
        drClone = prvCloneCurrentEquipmentPumpingUnitRow()

        If drClone Is Nothing Then
            '--- add a new record ---
            drClone = m_dsWinPumperPal.EquipmentPumpingUnit.NewEquipmentPumpingUnitRow()

            '--- set the values on the record ---
            drClone.PropertyNumber = sPropertyNumber
            drClone._Date = dtmEquipDate
        Else
            '--- set the values on the record ---
            drClone._Date = dtmEquipDate
        End If

        '--- add the record ---
        m_dsWinPumperPal.EquipmentPumpingUnit.AddEquipmentPumpingUnitRow(drClone)

        '--- refresh the data-aware form ---
        m_bsEquipmentPumpingUnit.ResetBindings(False)
        m_bsEquipmentPumpingUnit.EndEdit()
    End Sub

    Private Sub prvAddCloneEquipmentCompressor(sPropertyNumber As String, dtmEquipDate As Date)
        '--- init an object to store the data ---
        Dim drClone As DSWinPumperPal.EquipmentCompressorRow = Nothing

        '--- clone the current record ---
        drClone = prvCloneCurrentEquipmentCompressorRow()

        If drClone Is Nothing Then
            '--- add a new record ---
            drClone = m_dsWinPumperPal.EquipmentCompressor.NewEquipmentCompressorRow()

            '--- set the values on the record ---
            drClone.PropertyNumber = sPropertyNumber
            drClone._Date = dtmEquipDate
        Else
            '--- set the values on the record ---
            drClone._Date = dtmEquipDate
        End If

        '--- add the record ---
        m_dsWinPumperPal.EquipmentCompressor.AddEquipmentCompressorRow(drClone)

        '--- refresh the data-aware form ---
        m_bsEquipmentCompressor.ResetBindings(False)
        m_bsEquipmentCompressor.EndEdit()
    End Sub

    Private Sub prvAddCloneEquipmentSubPump(sPropertyNumber As String, dtmEquipDate As Date)
        '--- init an object to store the data ---
        Dim drClone As DSWinPumperPal.EquipmentSubPumpRow = Nothing

        '--- clone the current record ---
        drClone = prvCloneCurrentEquipmentSubPumpRow()

        If drClone Is Nothing Then
            '--- add a new record ---
            drClone = m_dsWinPumperPal.EquipmentSubPump.NewEquipmentSubPumpRow()

            '--- set the values on the record ---
            drClone.PropertyNumber = sPropertyNumber
            drClone._Date = dtmEquipDate
        Else
            '--- set the values on the record ---
            drClone._Date = dtmEquipDate
        End If

        '--- add the record ---
        m_dsWinPumperPal.EquipmentSubPump.AddEquipmentSubPumpRow(drClone)

        '--- refresh the data-aware form ---
        m_bsEquipmentSubPump.ResetBindings(False)
        m_bsEquipmentSubPump.EndEdit()
    End Sub

    Private Sub prvAddCloneEquipmentWell(sPropertyNumber As String, dtmEquipDate As Date)
        '--- init an object to store the data ---
        Dim drClone As DSWinPumperPal.EquipmentWellRow = Nothing

        '--- clone the current record ---
        drClone = prvCloneCurrentEquipmentWellRow()

        If drClone Is Nothing Then
            '--- add a new record ---
            drClone = m_dsWinPumperPal.EquipmentWell.NewEquipmentWellRow()

            '--- set the values on the record ---
            drClone.PropertyNumber = sPropertyNumber
            drClone._Date = dtmEquipDate
        Else
            '--- set the values on the record ---
            drClone._Date = dtmEquipDate
        End If

        '--- add the record ---
        m_dsWinPumperPal.EquipmentWell.AddEquipmentWellRow(drClone)

        '--- refresh the data-aware form ---
        m_bsEquipmentWell.ResetBindings(False)
        m_bsEquipmentWell.EndEdit()
    End Sub

    Private Sub prvAddCloneEquipmentOther(sPropertyNumber As String, dtmEquipDate As Date)
        '--- init an object to store the data ---
        Dim drClone As DSWinPumperPal.EquipmentOtherRow = Nothing

        '--- clone the current record ---
        drClone = prvCloneCurrentEquipmentOtherRow()

        If drClone Is Nothing Then
            '--- add a new record ---
            drClone = m_dsWinPumperPal.EquipmentOther.NewEquipmentOtherRow()

            '--- set the values on the record ---
            drClone.PropertyNumber = sPropertyNumber
            drClone._Date = dtmEquipDate
        Else
            '--- set the values on the record ---
            drClone._Date = dtmEquipDate
        End If

        '--- add the record ---
        m_dsWinPumperPal.EquipmentOther.AddEquipmentOtherRow(drClone)

        '--- refresh the data-aware form ---
        m_bsEquipmentOther.ResetBindings(False)
        m_bsEquipmentOther.EndEdit()
    End Sub

    '-----------------------------------------------------------------------

    Private Function prvCloneCurrentEquipmentDataCollectedRow() As DSWinPumperPal.EquipmentDataCollectedRow
        '--- init variables ---
        Dim drCurrent As DSWinPumperPal.EquipmentDataCollectedRow = prvGetCurrentEquipmentDataCollectedRow()
        ' Returns Nothing when the binding source has no current row, which makes the caller fall
        ' back to a blank row.
        Dim drClone As DSWinPumperPal.EquipmentDataCollectedRow = Nothing

        '--- clone the current record ---
        If drCurrent Is Nothing Then
            drClone = Nothing
        Else
            drClone = CType(Util.CloneDataRow(m_dsWinPumperPal.EquipmentDataCollected, drCurrent), DSWinPumperPal.EquipmentDataCollectedRow)
        End If

        Return drClone
    End Function

    '-----------------------------------------------------------------------

    Private Function prvCloneCurrentEquipmentGasMeterRow() As DSWinPumperPal.EquipmentGasMeterRow
        '--- init variables ---
        Dim drCurrent As DSWinPumperPal.EquipmentGasMeterRow = prvGetCurrentEquipmentGasMeterRow()
        Dim drClone As DSWinPumperPal.EquipmentGasMeterRow = Nothing

        '--- clone the current record ---
        If drCurrent Is Nothing Then
            drClone = Nothing
        Else
            drClone = CType(Util.CloneDataRow(m_dsWinPumperPal.EquipmentGasMeter, drCurrent), DSWinPumperPal.EquipmentGasMeterRow)
        End If

        Return drClone
    End Function

    '-----------------------------------------------------------------------

    Private Function prvCloneCurrentEquipmentPlungerRow() As DSWinPumperPal.EquipmentPlungerRow
        '--- init variables ---
        Dim drCurrent As DSWinPumperPal.EquipmentPlungerRow = prvGetCurrentEquipmentPlungerRow()
        Dim drClone As DSWinPumperPal.EquipmentPlungerRow = Nothing

        '--- clone the current record ---
        If drCurrent IsNot Nothing Then
            drClone = CType(Util.CloneDataRow(m_dsWinPumperPal.EquipmentPlunger, drCurrent), DSWinPumperPal.EquipmentPlungerRow)
        End If

        Return drClone
    End Function

    '-----------------------------------------------------------------------

    Private Function prvCloneCurrentEquipmentPumpingUnitRow() As DSWinPumperPal.EquipmentPumpingUnitRow
        '--- init variables ---
        Dim drCurrent As DSWinPumperPal.EquipmentPumpingUnitRow = prvGetCurrentEquipmentPumpingUnitRow()
        Dim drClone As DSWinPumperPal.EquipmentPumpingUnitRow = Nothing

        '--- clone the current record ---
        If drCurrent IsNot Nothing Then
            drClone = CType(Util.CloneDataRow(m_dsWinPumperPal.EquipmentPumpingUnit, drCurrent), DSWinPumperPal.EquipmentPumpingUnitRow)
        End If

        Return drClone
    End Function

    '-----------------------------------------------------------------------

    Private Function prvCloneCurrentEquipmentCompressorRow() As DSWinPumperPal.EquipmentCompressorRow
        '--- init variables ---
        Dim drCurrent As DSWinPumperPal.EquipmentCompressorRow = prvGetCurrentEquipmentCompressorRow()
        Dim drClone As DSWinPumperPal.EquipmentCompressorRow = Nothing

        '--- clone the current record ---
        If drCurrent IsNot Nothing Then
            drClone = CType(Util.CloneDataRow(m_dsWinPumperPal.EquipmentCompressor, drCurrent), DSWinPumperPal.EquipmentCompressorRow)
        End If

        Return drClone
    End Function

    '-----------------------------------------------------------------------

    Private Function prvCloneCurrentEquipmentSubPumpRow() As DSWinPumperPal.EquipmentSubPumpRow
        '--- init variables ---
        Dim drCurrent As DSWinPumperPal.EquipmentSubPumpRow = prvGetCurrentEquipmentSubPumpRow()
        Dim drClone As DSWinPumperPal.EquipmentSubPumpRow = Nothing

        '--- clone the current record ---
        If drCurrent IsNot Nothing Then
            drClone = CType(Util.CloneDataRow(m_dsWinPumperPal.EquipmentSubPump, drCurrent), DSWinPumperPal.EquipmentSubPumpRow)
        End If

        Return drClone
    End Function

    '-----------------------------------------------------------------------

    Private Function prvCloneCurrentEquipmentWellRow() As DSWinPumperPal.EquipmentWellRow
        '--- init variables ---
        Dim drCurrent As DSWinPumperPal.EquipmentWellRow = prvGetCurrentEquipmentWellRow()
        Dim drClone As DSWinPumperPal.EquipmentWellRow = Nothing

        '--- clone the current record ---
        If drCurrent IsNot Nothing Then
            drClone = CType(Util.CloneDataRow(m_dsWinPumperPal.EquipmentWell, drCurrent), DSWinPumperPal.EquipmentWellRow)
        End If

        Return drClone
    End Function

    '-----------------------------------------------------------------------

    Private Function prvCloneCurrentEquipmentOtherRow() As DSWinPumperPal.EquipmentOtherRow
        '--- init variables ---
        Dim drCurrent As DSWinPumperPal.EquipmentOtherRow = prvGetCurrentEquipmentOtherRow()
        Dim drClone As DSWinPumperPal.EquipmentOtherRow = Nothing

        '--- clone the current record ---
        If drCurrent IsNot Nothing Then
            drClone = CType(Util.CloneDataRow(m_dsWinPumperPal.EquipmentOther, drCurrent), DSWinPumperPal.EquipmentOtherRow)
        End If

        Return drClone
    End Function

#End Region

#Region "Methods/Functions - Equipment"
    Private Function prvGetCurrentEquipmentDataCollectedRow() As DSWinPumperPal.EquipmentDataCollectedRow
        '--- initialize a return value ---
        Dim drCurr As DSWinPumperPal.EquipmentDataCollectedRow = Nothing
        ' Any failure to read the current row yields Nothing instead of raising. This covers an
        ' empty binding source, where Current is Nothing, and a current item that is not a
        ' DataRowView. Callers treat Nothing as no current row.
        Try
            drCurr = CType(CType(m_bsEquipmentDataCollected.Current, DataRowView).Row, DSWinPumperPal.EquipmentDataCollectedRow)
        Catch ex As Exception
            drCurr = Nothing
        End Try
        Return drCurr
    End Function
    Private Function prvGetCurrentEquipmentGasMeterRow() As DSWinPumperPal.EquipmentGasMeterRow
        '--- initialize a return value ---
        Dim drCurr As DSWinPumperPal.EquipmentGasMeterRow = Nothing
        Try
            drCurr = CType(CType(m_bsEquipmentGasMeter.Current, DataRowView).Row, DSWinPumperPal.EquipmentGasMeterRow)
        Catch ex As Exception
            drCurr = Nothing
        End Try
        Return drCurr
    End Function
    Private Function prvGetCurrentEquipmentTankRow() As DSWinPumperPal.EquipmentTankRow
        '--- initialize a return value ---
        Dim drCurr As DSWinPumperPal.EquipmentTankRow = Nothing
        Try
            drCurr = CType(CType(m_bsEquipmentTank.Current, DataRowView).Row, DSWinPumperPal.EquipmentTankRow)
        Catch ex As Exception
            drCurr = Nothing
        End Try
        Return drCurr
    End Function
    Private Function prvGetCurrentEquipmentPlungerRow() As DSWinPumperPal.EquipmentPlungerRow
        '--- initialize a return value ---
        Dim drCurr As DSWinPumperPal.EquipmentPlungerRow = Nothing
        Try
            drCurr = CType(CType(m_bsEquipmentPlunger.Current, DataRowView).Row, DSWinPumperPal.EquipmentPlungerRow)
        Catch ex As Exception
            drCurr = Nothing
        End Try
        Return drCurr
    End Function
    Private Function prvGetCurrentEquipmentPumpingUnitRow() As DSWinPumperPal.EquipmentPumpingUnitRow
        '--- initialize a return value ---
        Dim drCurr As DSWinPumperPal.EquipmentPumpingUnitRow = Nothing
        Try
            drCurr = CType(CType(m_bsEquipmentPumpingUnit.Current, DataRowView).Row, DSWinPumperPal.EquipmentPumpingUnitRow)
        Catch ex As Exception
            drCurr = Nothing
        End Try
        Return drCurr
    End Function
    Private Function prvGetCurrentEquipmentCompressorRow() As DSWinPumperPal.EquipmentCompressorRow
        '--- initialize a return value ---
        Dim drCurr As DSWinPumperPal.EquipmentCompressorRow = Nothing
        Try
            drCurr = CType(CType(m_bsEquipmentCompressor.Current, DataRowView).Row, DSWinPumperPal.EquipmentCompressorRow)
        Catch ex As Exception
            drCurr = Nothing
        End Try
        Return drCurr
    End Function
    Private Function prvGetCurrentEquipmentSubPumpRow() As DSWinPumperPal.EquipmentSubPumpRow
        '--- initialize a return value ---
        Dim drCurr As DSWinPumperPal.EquipmentSubPumpRow = Nothing
        Try
            drCurr = CType(CType(m_bsEquipmentSubPump.Current, DataRowView).Row, DSWinPumperPal.EquipmentSubPumpRow)
        Catch ex As Exception
            drCurr = Nothing
        End Try
        Return drCurr
    End Function
    Private Function prvGetCurrentEquipmentWellRow() As DSWinPumperPal.EquipmentWellRow
        '--- initialize a return value ---
        Dim drCurr As DSWinPumperPal.EquipmentWellRow = Nothing
        Try
            drCurr = CType(CType(m_bsEquipmentWell.Current, DataRowView).Row, DSWinPumperPal.EquipmentWellRow)
        Catch ex As Exception
            drCurr = Nothing
        End Try
        Return drCurr
    End Function
    Private Function prvGetCurrentEquipmentOtherRow() As DSWinPumperPal.EquipmentOtherRow
        '--- initialize a return value ---
        Dim drCurr As DSWinPumperPal.EquipmentOtherRow = Nothing
        Try
            drCurr = CType(CType(m_bsEquipmentOther.Current, DataRowView).Row, DSWinPumperPal.EquipmentOtherRow)
        Catch ex As Exception
            drCurr = Nothing
        End Try
        Return drCurr
    End Function

    ''' <summary>
    ''' AddNew makes the new row the binding source's Current item, which is how the next call finds
    ''' it. The assignments below use that row without a null check, so this path needs the binding
    ''' source to accept a new row.
    ''' </summary>
    Private Function prvAddEquipmentDataCollected(sPropertyNumber As String, dtDate As Date) As DSWinPumperPal.EquipmentDataCollectedRow
        '--- initialize a return value ---
        Dim drNew As DSWinPumperPal.EquipmentDataCollectedRow

        '--- insert a record ---
        m_bsEquipmentDataCollected.AddNew()

        '--- get the current row ---
        drNew = prvGetCurrentEquipmentDataCollectedRow()

        '--- set the values on the record ---
        drNew.PropertyNumber = sPropertyNumber
        drNew._Date = dtDate

        '--- refresh the data-aware form ---
        m_bsEquipmentDataCollected.ResetBindings(False)
        ' EndEdit commits the pending AddNew row; until then it is still an uncommitted edit on
        ' the binding source.
        m_bsEquipmentDataCollected.EndEdit()

        '--- return a value ---
        Return drNew
    End Function
    Private Function prvAddEquipmentGasMeter(sPropertyNumber As String, dtDate As Date) As DSWinPumperPal.EquipmentGasMeterRow
        '--- initialize a return value ---
        Dim drNew As DSWinPumperPal.EquipmentGasMeterRow

        '--- insert a record ---
        m_bsEquipmentGasMeter.AddNew()

        '--- get the current row ---
        drNew = prvGetCurrentEquipmentGasMeterRow()

        '--- set the values on the record ---
        drNew.PropertyNumber = sPropertyNumber
        drNew._Date = dtDate
        ' New gas meter rows start with "<None>" as GasMeterType. The clone path in
        ' prvAddCloneEquipmentGasMeter keeps the copied value instead.
        drNew.GasMeterType = "<None>"

        '--- refresh the data-aware form ---
        m_bsEquipmentGasMeter.ResetBindings(False)
        m_bsEquipmentGasMeter.EndEdit()

        '--- return a value ---
        Return drNew
    End Function
    ''' <summary>
    ''' This always creates exactly twelve tank rows numbered 1 to 12. List index 0 holds tank 1 and
    ''' index 11 holds tank 12, and prvCloneEquipmentTanks pairs rows on this order.
    ''' </summary>
    Private Function prvAddEquipmentTanks(sPropertyNumber As String, dtDate As Date) As ArrayList
        '--- initialize a return value ---
        Dim arrTanks As New ArrayList()
        Dim drNew As DSWinPumperPal.EquipmentTankRow = Nothing

        '--- add 12 rows ---
        For nTank As Integer = 0 To 11
            '--- add a record ---
            drNew = prvAddEquipmentTank(sPropertyNumber, dtDate, nTank + 1)

            '--- add this equipment tank to an array for subsequent copy ---
            arrTanks.Add(drNew)
        Next nTank

        '--- return a value ---
        Return arrTanks
    End Function
    ''' <summary>
    ''' A new tank row gets zero sizes, "WIDTH" as CalcMethod and "&lt;None&gt;" as Type. Every
    ''' column that prvCloneEquipmentTank reads without a null check therefore has a value.
    ''' </summary>
    Private Function prvAddEquipmentTank(sPropertyNumber As String, dtDate As Date, nTank As Integer) As DSWinPumperPal.EquipmentTankRow
        '--- initialize a return value ---
        Dim drNew As DSWinPumperPal.EquipmentTankRow

        '--- insert a record ---
        m_bsEquipmentTank.AddNew()
        ' Mono's BindingSource leaves Current where it was; the new row is the list's last one.
        m_bsEquipmentTank.Position = m_bsEquipmentTank.Count - 1

        '--- get the current row ---
        drNew = prvGetCurrentEquipmentTankRow()

        '--- set the values on the record ---
        drNew.PropertyNumber = sPropertyNumber
        drNew._Date = dtDate
        drNew.TankNo = nTank
        drNew.Width = 0
        drNew.Height = 0
        drNew.BblPerInch = 0
        drNew.CalcMethod = "WIDTH"
        drNew.Type = "<None>"

        '--- refresh the data-aware form ---
        m_bsEquipmentTank.ResetBindings(False)
        m_bsEquipmentTank.EndEdit()

        '--- return a value ---
        Return drNew
    End Function
    Private Function prvAddEquipmentCompressor(sPropertyNumber As String, dtDate As Date) As DSWinPumperPal.EquipmentCompressorRow
        '--- initialize a return value ---
        Dim drNew As DSWinPumperPal.EquipmentCompressorRow

        '--- insert a record ---
        m_bsEquipmentCompressor.AddNew()

        '--- get the current row ---
        drNew = prvGetCurrentEquipmentCompressorRow()

        '--- set the values on the record ---
        drNew.PropertyNumber = sPropertyNumber
        drNew._Date = dtDate

        '--- refresh the data-aware form ---
        m_bsEquipmentCompressor.ResetBindings(False)
        m_bsEquipmentCompressor.EndEdit()

        '--- return a value ---
        Return drNew
    End Function

    Private Function prvAddEquipmentPumpingUnit(sPropertyNumber As String, dtDate As Date) As DSWinPumperPal.EquipmentPumpingUnitRow
        '--- initialize a return value ---
        Dim drNew As DSWinPumperPal.EquipmentPumpingUnitRow

        '--- insert a record ---
        m_bsEquipmentPumpingUnit.AddNew()

        '--- get the current row ---
        drNew = prvGetCurrentEquipmentPumpingUnitRow()

        '--- set the values on the record ---
        drNew.PropertyNumber = sPropertyNumber
        drNew._Date = dtDate

        '--- refresh the data-aware form ---
        m_bsEquipmentPumpingUnit.ResetBindings(False)
        m_bsEquipmentPumpingUnit.EndEdit()

        '--- return a value ---
        Return drNew
    End Function

    Private Function prvAddEquipmentSubPump(sPropertyNumber As String, dtDate As Date) As DSWinPumperPal.EquipmentSubPumpRow
        '--- initialize a return value ---
        Dim drNew As DSWinPumperPal.EquipmentSubPumpRow

        '--- insert a record ---
        m_bsEquipmentSubPump.AddNew()

        '--- get the current row ---
        drNew = prvGetCurrentEquipmentSubPumpRow()

        '--- set the values on the record ---
        drNew.PropertyNumber = sPropertyNumber
        drNew._Date = dtDate

        '--- refresh the data-aware form ---
        m_bsEquipmentSubPump.ResetBindings(False)
        m_bsEquipmentSubPump.EndEdit()

        '--- return a value ---
        Return drNew
    End Function

    Private Function prvAddEquipmentWell(sPropertyNumber As String, dtDate As Date) As DSWinPumperPal.EquipmentWellRow
        '--- initialize a return value ---
        Dim drNew As DSWinPumperPal.EquipmentWellRow

        '--- insert a record ---
        m_bsEquipmentWell.AddNew()

        '--- get the current row ---
        drNew = prvGetCurrentEquipmentWellRow()

        '--- set the values on the record ---
        drNew.PropertyNumber = sPropertyNumber
        drNew._Date = dtDate

        '--- refresh the data-aware form ---
        m_bsEquipmentWell.ResetBindings(False)
        m_bsEquipmentWell.EndEdit()

        '--- return a value ---
        Return drNew
    End Function

    Private Function prvAddEquipmentOther(sPropertyNumber As String, dtDate As Date) As DSWinPumperPal.EquipmentOtherRow
        '--- initialize a return value ---
        Dim drNew As DSWinPumperPal.EquipmentOtherRow

        '--- insert a record ---
        m_bsEquipmentOther.AddNew()

        '--- get the current row ---
        drNew = prvGetCurrentEquipmentOtherRow()

        '--- set the values on the record ---
        drNew.PropertyNumber = sPropertyNumber
        drNew._Date = dtDate

        '--- refresh the data-aware form ---
        m_bsEquipmentOther.ResetBindings(False)
        m_bsEquipmentOther.EndEdit()

        '--- return a value ---
        Return drNew
    End Function

    ''' <summary>
    ''' Collects every row the tank binding source exposes, in its order, by stepping Position from
    ''' first to last. The walk changes the current tank and ends on the first row, so any earlier
    ''' selection is not kept.
    ''' </summary>
    Private Function prvGetTanksByEquipment(sPropertyNumber As String, dtDate As Date) As ArrayList
        '--- initialize a return value ---
        Dim arrTanks As New ArrayList()
        Dim drNew As DSWinPumperPal.EquipmentTankRow = Nothing

        '--- move to the first record (to ensure that we check every record) ---
        m_bsEquipmentTank.MoveFirst()

        '--- lets process each record (tank) ---
        For nRow As Integer = 0 To m_bsEquipmentTank.Count - 1
            '--- get the current row ---
            drNew = prvGetCurrentEquipmentTankRow()

            ' A position whose row cannot be read is skipped. The list can then be shorter than
            ' Count, and its indexes no longer match binding positions.
            If drNew IsNot Nothing Then
                '--- lets add this tank to our array ---
                arrTanks.Add(drNew)
            End If

            '--- move to the next row ---
            m_bsEquipmentTank.MoveNext()
        Next nRow

        '--- move to the first record (to clean up) ---
        m_bsEquipmentTank.MoveFirst()

        '--- return a value ---
        Return arrTanks
    End Function
    ''' <summary>
    ''' Copies field values from each source tank onto the already-created target tank at the same
    ''' index.
    ''' </summary>
    Private Sub prvCloneEquipmentTanks(arrSource As ArrayList, arrTarget As ArrayList)
        '--- init variables ---
        Dim drClone As DSWinPumperPal.EquipmentTankRow
        Dim drCurTank As DSWinPumperPal.EquipmentTankRow

        '--- lets process each tank ---
        For nTank As Integer = 0 To arrSource.Count - 1
            drClone = TryCast(arrSource(nTank), DSWinPumperPal.EquipmentTankRow)
            drCurTank = TryCast(arrTarget(nTank), DSWinPumperPal.EquipmentTankRow)
            ' A pair is skipped when either item is not a tank row, and that target keeps its own
            ' values.
            If (drClone Is Nothing = False) And (drCurTank Is Nothing = False) Then
                prvCloneEquipmentTank(drClone, drCurTank)
            End If
        Next nTank
    End Sub
    ''' <summary>
    ''' Only descriptive tank fields are copied. PropertyNumber, _Date and TankNo stay as the target
    ''' already has them, so a cloned set keeps its new date and tank numbers. Type, CalcMethod,
    ''' Width and Height are read without a null check, so the source row must have them set, as
    ''' rows made by prvAddEquipmentTank do.
    ''' </summary>
    Private Sub prvCloneEquipmentTank(objSource As DSWinPumperPal.EquipmentTankRow, objTarget As DSWinPumperPal.EquipmentTankRow)
        '--- move the following fields ---
        objTarget.Type = objSource.Type
        objTarget.CalcMethod = objSource.CalcMethod
        objTarget.Width = objSource.Width
        objTarget.Height = objSource.Height
        ' Reading a null column through a typed DataSet property raises StrongTypingException.
        ' Each nullable column is therefore tested first, and its null state is carried over with
        ' the matching Set...Null method.
        If objSource.IsDescriptionNull = True Then
            objTarget.SetDescriptionNull()
        Else
            objTarget.Description = objSource.Description
        End If
        If objSource.IsUseNull = True Then
            objTarget.SetUseNull()
        Else
            objTarget.Use = objSource.Use
        End If
        If objSource.IsPurchaseNoNull = True Then
            objTarget.SetPurchaseNoNull()
        Else
            objTarget.PurchaseNo = objSource.PurchaseNo
        End If
        If objSource.IsBblPerInchNull = True Then
            objTarget.SetBblPerInchNull()
        Else
            objTarget.BblPerInch = objSource.BblPerInch
        End If
        If objSource.IsCalcVolumeNull = True Then
            objTarget.SetCalcVolumeNull()
        Else
            objTarget.CalcVolume = objSource.CalcVolume
        End If
        If objSource.IsTankStrapNull = True Then
            objTarget.SetTankStrapNull()
        Else
            objTarget.TankStrap = objSource.TankStrap
        End If
    End Sub
#End Region

End Class
