' Handles the equipment tanks grid and the load and save of the equipment tables for the current
' property and date. Cell validation on grdEquipTanks checks the edited Width, Height, Barrels Per
' Inch, Description or Use value, then passes the row's numbers to prvTankCalc, which writes
' Barrels Per Inch and volume back into the same row. Other helpers lock or unlock the row's cells
' by calculation method, or reset its values. The load routines clear and refill typed tables in
' m_dsWinPumperPal through table adapters whose connection string is set from sConnString, and
' only when bDB is set. The save routines commit pending binding-source edits, refresh the lease
' IsWell/IsLease flags from the data-collected row, and then push changes to the database, either
' after a Yes/No prompt or without one.
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal_DataAccessPkg.DSWinPumperPal
Imports WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters

Imports WinPumperPal.OBJECTS
Imports System.Data.SqlClient
Imports WinPumperPal.Msg2

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region "Equipment Tanks calculation."
    ''' <summary>
    ''' Works out the row's Barrels Per Inch and CalcVolume cells from the given sizes; dHeight is
    ''' in feet and is turned into inches with the factor 12. dBarrelsPerInch is passed by value, so
    ''' a value computed here reaches the grid only through the cell it is written to.
    ''' </summary>
    Private Sub prvTankCalc(ByVal dWidth As Decimal, ByVal dHeight As Decimal, _
                           ByVal dBarrelsPerInch As Decimal, ByVal strCalcMethod As String, _
                           ByVal nRowIndex As Integer, ByVal strType As String)

        ' The volume cell is written by every branch below except STRAPPING, which writes nothing.
        Dim cellVolume As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("CalcVolume")
        Select Case strCalcMethod

            Case "WIDTH"
                Select Case strType
                    Case "VERTICAL"
                        Dim cellBarrelsPerInch As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("BarrelsPerInch")
                        ' For a vertical tank the rate is width squared over 85.7; with width 10
                        ' that is 100 / 85.7 ≈ 1.1669 barrels per inch.
                        dBarrelsPerInch = (dWidth ^ 2) / 85.7
                        cellBarrelsPerInch.Value = dBarrelsPerInch.ToString

                        ' Height in feet times 12 gives inches; with height 20 that is 240 inches
                        ' × 1.1669 ≈ 280.05.
                        Dim dVolume As Decimal = (dHeight * 12) * (dBarrelsPerInch)
                        cellVolume.Value = dVolume.ToString

                    Case "HORIZONTAL"
                        Dim cellBarrelsPerInch As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("BarrelsPerInch")
                        ' Horizontal tanks have no single per-inch rate, so the cell is set to 0
                        ' and the volume comes from prvCalcHorizontalStock.
                        cellBarrelsPerInch.Value = 0

                        Dim dVolume As Decimal
                        ' The helper receives the level in inches, the height and the width; the
                        ' success flag goes into the shared field bResult, and dVolume is read
                        ' only when that flag is True.
                        bResult = prvCalcHorizontalStock(dHeight * 12, dHeight, dWidth, dVolume)
                        If bResult = True Then
                            cellVolume.Value = dVolume.ToString
                        Else
                            ' On a failed horizontal calculation the volume shows 0 and not a
                            ' stale figure.
                            cellVolume.Value = 0
                        End If

                End Select
            Case "BBL/INCH"
                ' Uses the rate the user typed, not a derived one; 1.5 barrels per inch at height
                ' 10 gives 120 × 1.5 = 180.
                Dim dVolume As Decimal = (dHeight * 12) * (dBarrelsPerInch)
                cellVolume.Value = dVolume.ToString

            Case "STRAPPING"

        End Select

    End Sub

    ''' <summary>
    ''' Zeroes only the derived cells (Barrels Per Inch and volume); width and height keep their
    ''' values.
    ''' </summary>
    Private Sub prvResetTanksCalculatingFields(ByVal nRowIndex As Integer)

        Dim cellWidth As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Width2")
        Dim cellHeight As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Height2")
        Dim cellBarrelsPerInch As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("BarrelsPerInch")
        Dim cellVolume As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("CalcVolume")
        cellBarrelsPerInch.Value = 0
        cellVolume.Value = 0
    End Sub

    ''' <summary>
    ''' Runs before an edited cell value is committed, so the new value is read from
    ''' e.FormattedValue while the row's other cells still hold their stored values. Setting
    ''' e.Cancel keeps the user in the cell and shows a warning.
    ''' </summary>
    Private Sub prvGridEquipmentTanks_CellValidating(ByVal sender As Object, _
                                                     ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)


        ' The new-row placeholder has no real data to check or calculate.
        If grdEquipTanks.Rows(e.RowIndex).IsNewRow Then
            Exit Sub
        End If


        Dim dWidth As Decimal = 0D
        Dim dHeight As Decimal = 0D
        Dim dBarrelsPerInch As Decimal = 0D

        ' TryCast gives Nothing when the cell holds DBNull or a non-string, which the empty checks
        ' below treat as empty.
        Dim strCalcMethod As String = TryCast(grdEquipTanks.Rows(e.RowIndex).Cells("CalcMethod").Value, String)
        Dim strType As String = TryCast(grdEquipTanks.Rows(e.RowIndex).Cells("Type").Value, String)


        ' Validation stops only when both method and type are empty; VB's And evaluates both
        ' sides, and a Nothing type compares as not equal to "<None>", so a row with only a method
        ' set still goes on.
        If String.IsNullOrEmpty(strCalcMethod) And String.IsNullOrEmpty(strType) Then
            Exit Sub
        ElseIf strType <> "<None>" And e.ColumnIndex = grdEquipTanks.Columns("Width2").Index And strCalcMethod = "WIDTH" Then
            ' prvConvertToPositiveDecimal both tests the value and returns it in dWidth; a False
            ' result rejects the edit.
            If prvConvertToPositiveDecimal(e.FormattedValue, dWidth) Then
                'Width is positive decimal.
                If Not prvConvertToPositiveDecimal(grdEquipTanks.Rows(e.RowIndex).Cells("Height2").Value, dHeight) Then
                    ' A missing or non-positive height is replaced by 0 in both the local variable
                    ' and the cell, so the calculation and the grid agree.
                    dHeight = 0
                    grdEquipTanks.Rows(e.RowIndex).Cells("Height2").Value = 0
                End If
                If Not prvConvertToPositiveDecimal(grdEquipTanks.Rows(e.RowIndex).Cells("BarrelsPerInch").Value, dBarrelsPerInch) Then
                    dBarrelsPerInch = 0
                    grdEquipTanks.Rows(e.RowIndex).Cells("BarrelsPerInch").Value = 0
                End If
                ' The bbl/inch value read here is passed along, but under WIDTH the vertical
                ' branch replaces it with the width-based rate.
                prvTankCalc(dWidth, dHeight, dBarrelsPerInch, strCalcMethod, e.RowIndex, strType)
            Else
                'Reject the input since Width is not a positive decimal.
                e.Cancel = True
                WarnMsg("You have to enter a positive decimal number as a valid value for the Width field in the current row.", sApp)
            End If

        ElseIf strType <> "<None>" And e.ColumnIndex = grdEquipTanks.Columns("Height2").Index Then
            If prvConvertToPositiveDecimal(e.FormattedValue, dHeight) Then
                'Height is a positive decimal.
                If Not prvConvertToPositiveDecimal(grdEquipTanks.Rows(e.RowIndex).Cells("Width2").Value, dWidth) Then
                    dWidth = 0
                    grdEquipTanks.Rows(e.RowIndex).Cells("Width2").Value = 0
                End If
                If Not prvConvertToPositiveDecimal(grdEquipTanks.Rows(e.RowIndex).Cells("BarrelsPerInch").Value, dBarrelsPerInch) Then
                    dBarrelsPerInch = 0
                    grdEquipTanks.Rows(e.RowIndex).Cells("BarrelsPerInch").Value = 0
                End If

                ' Recalculates with whatever method the row has; for BBL/INCH the stored rate is
                ' used, for WIDTH the width read from the cell.
                prvTankCalc(dWidth, dHeight, dBarrelsPerInch, strCalcMethod, e.RowIndex, strType)
            Else
                'Reject the input since Height is not a positive decimal.
                e.Cancel = True
                WarnMsg("You have to enter a positive decimal number as a valid value for the Height field in the current row.", sApp)
            End If

        ElseIf strType <> "<None>" And e.ColumnIndex = grdEquipTanks.Columns("BarrelsPerInch").Index And strCalcMethod = "BBL/INCH" Then
            If prvConvertToPositiveDecimal(e.FormattedValue, dBarrelsPerInch) Then
                'BarrelsPerInch is a positive decimal.

                If Not prvConvertToPositiveDecimal(grdEquipTanks.Rows(e.RowIndex).Cells("Height2").Value, dHeight) Then
                    dHeight = 0
                    grdEquipTanks.Rows(e.RowIndex).Cells("Height2").Value = 0
                End If
                ' dWidth is still 0 here, which is harmless because the BBL/INCH branch of
                ' prvTankCalc does not use width.
                prvTankCalc(dWidth, dHeight, dBarrelsPerInch, strCalcMethod, e.RowIndex, strType)
            Else
                e.Cancel = True
                WarnMsg("You have to enter a positive decimal number as a valid value for the Barrels Per Inch field in the current row.", sApp)
            End If

        ElseIf strType <> "<None>" And e.ColumnIndex = grdEquipTanks.Columns("Description").Index Then
            Dim strDescription As String = TryCast(e.FormattedValue, String)
            If String.IsNullOrEmpty(strDescription) Then
                e.Cancel = True
                WarnMsg("You have to enter a non-empty string as a valid value for the Description field in the current row.", sApp)
            End If

        ElseIf strType <> "<None>" And e.ColumnIndex = grdEquipTanks.Columns("Use").Index Then
            Dim strUse As String = TryCast(e.FormattedValue, String)
            ' An empty Use value is allowed; only the explicit "<None>" list entry is rejected.
            If Not String.IsNullOrEmpty(strUse) And strUse = "<None>" Then
                e.Cancel = True
                WarnMsg("You have to select a valid value from the list of the Use field in the current row.", sApp)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sets which cells of a row may be edited for its calculation method. The text and list cells
    ''' are always unlocked, and only Barrels Per Inch depends on the method: it is editable for
    ''' BBL/INCH and locked where it is derived or not used. With an unknown method the width,
    ''' height and rate cells keep their current ReadOnly state, and the volume cell is never
    ''' touched here.
    ''' </summary>
    Private Sub prvEnableFieldsByCalcMethod(ByVal strCalMethod As String, ByVal nRowIndex As Integer)
        Dim cellWidth As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Width2")
        Dim cellHeight As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Height2")
        Dim cellBarrelsPerInch As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("BarrelsPerInch")
        Dim cellCalculationMethod As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("CalcMethod")
        Dim cellDescription As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Description")
        Dim cellUse As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Use")
        Dim cellPurchaseNumber As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("PurchaseNumber")
        Dim cellStrap As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("TankStrap")
        Dim cellVolume As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("CalcVolume")

        cellDescription.ReadOnly = False
        cellUse.ReadOnly = False
        cellCalculationMethod.ReadOnly = False
        cellPurchaseNumber.ReadOnly = False
        cellStrap.ReadOnly = False

        Select Case strCalMethod
            Case "WIDTH"
                cellWidth.ReadOnly = False
                cellHeight.ReadOnly = False
                cellBarrelsPerInch.ReadOnly = True
            Case "BBL/INCH"
                cellWidth.ReadOnly = False
                cellHeight.ReadOnly = False
                cellBarrelsPerInch.ReadOnly = False
            Case "STRAPPING"
                cellWidth.ReadOnly = False
                cellHeight.ReadOnly = False
                cellBarrelsPerInch.ReadOnly = True
        End Select
    End Sub

    ''' <summary>
    ''' Locks every user-editable cell of the row, the counterpart of prvEnableFieldsByCalcMethod;
    ''' the CalcVolume cell's ReadOnly state is left as it is.
    ''' </summary>
    Private Sub prvDisableEquipmentTanksFields(ByVal nRowIndex As Integer)
        Dim cellWidth As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Width2")
        Dim cellHeight As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Height2")
        Dim cellBarrelsPerInch As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("BarrelsPerInch")
        Dim cellDescription As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Description")
        Dim cellUse As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Use")
        Dim cellPurchaseNumber As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("PurchaseNumber")
        Dim cellCalculationMethod As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("CalcMethod")
        Dim cellStrap As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("TankStrap")
        Dim cellVolume As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("CalcVolume")

        cellWidth.ReadOnly = True
        cellHeight.ReadOnly = True
        cellBarrelsPerInch.ReadOnly = True
        cellDescription.ReadOnly = True
        cellUse.ReadOnly = True
        cellCalculationMethod.ReadOnly = True
        cellPurchaseNumber.ReadOnly = True
        cellStrap.ReadOnly = True
    End Sub

#End Region

    ''' <summary>
    ''' Puts a row back to defaults: the numbers become the string "0", the method becomes WIDTH,
    ''' and Use is cleared. TankStrap is not reset.
    ''' </summary>
    Private Sub prvResetTanksFieldsValue(ByVal nRowIndex As Integer)
        Dim cellWidth As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Width2")
        Dim cellHeight As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Height2")
        Dim cellBarrelsPerInch As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("BarrelsPerInch")
        Dim cellDescription As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Description")
        Dim cellUse As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("Use")
        Dim cellPurchaseNumber As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("PurchaseNumber")
        Dim cellCalculationMethod As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("CalcMethod")
        Dim cellStrap As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("TankStrap")
        Dim cellVolume As DataGridViewCell = grdEquipTanks.Rows(nRowIndex).Cells("CalcVolume")

        cellWidth.Value = "0"
        cellHeight.Value = "0"
        cellBarrelsPerInch.Value = "0"
        cellVolume.Value = "0"
        cellUse.Value = Nothing
        ' WIDTH is the default method, so the row then matches what prvEnableFieldsByCalcMethod
        ' unlocks for WIDTH.
        cellCalculationMethod.Value = "WIDTH"
        cellDescription.Value = ""
        cellPurchaseNumber.Value = ""

    End Sub

    ''' <summary>
    ''' Loads gas meter, data-collected and tank rows for the current property and the given date.
    ''' With no property number the three tables are cleared, so the bound grids do not show rows
    ''' from an earlier property.
    ''' </summary>
    Private Sub prvLoadEquipmentTables(ByVal dtmEquipDate As DateTime)

        If m_sPropertyNumber IsNot Nothing And IsDate(dtmEquipDate) Then
            prvLoadEquipmentGasMeter(m_sPropertyNumber, dtmEquipDate)
            prvLoadEquipmentDataCollected(m_sPropertyNumber, dtmEquipDate)
            prvLoadEquipmentTank(m_sPropertyNumber, dtmEquipDate)
        Else
            m_dsWinPumperPal.EquipmentGasMeter.Clear()
            m_dsWinPumperPal.EquipmentDataCollected.Clear()
            m_dsWinPumperPal.EquipmentTank.Clear()

        End If
    End Sub
    ''' <summary>
    ''' Saves or discards the data-collected, tank and gas-meter edits; with bSavePrompt False it
    ''' saves without asking. The answer is kept in the shared field r.
    ''' </summary>
    Private Sub prvSaveEquipmentTables(ByVal bSavePrompt As Boolean)

        If bSavePrompt = True Then
            r = YesNoQuestionMsg("Want to save equipment?", sApp, MessageBoxDefaultButton.Button1)
        Else
            r = Windows.Forms.DialogResult.Yes
        End If

        If r = Windows.Forms.DialogResult.Yes Then

            ' Data-collected goes first because its save also updates the lease IsWell/IsLease
            ' flags.
            prvSaveEquipmentDataCollected()
            prvSaveEquipmentTank()
            prvSaveEquipmentGasMeter()

        Else
            ' On No, the tables are reloaded from the database, which drops the unsaved edits; the
            ' beta ratio is then recalculated from the reloaded data.
            prvLoadEquipmentTables()

            prvCalcBetaRatio()

        End If
    End Sub

    ''' <summary>
    ''' Same prompt and discard path as prvSaveEquipmentTables, but it saves the row and table
    ''' objects passed in through the InsertUpdate helpers instead of the form's bound tables.
    ''' </summary>
    Private Sub prvSaveEquipmentTables2(ByVal bSavePrompt As Boolean, _
                                       ByVal drDataCollected As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentDataCollectedRow, _
                                       ByVal drGasMeter As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentGasMeterRow, _
                                       ByVal dtTanks As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentTankDataTable)

        If bSavePrompt = True Then
            r = YesNoQuestionMsg("Want to save equipment?", sApp, MessageBoxDefaultButton.Button1)
        Else
            r = Windows.Forms.DialogResult.Yes
        End If

        If r = Windows.Forms.DialogResult.Yes Then

            prvSaveEquipmentDataCollected2(drDataCollected)
            prvSaveEquipmentGasMeter2(drGasMeter)
            prvSaveEquipmentTank2(dtTanks)

        Else
            prvLoadEquipmentTables()

            prvCalcBetaRatio()

        End If
    End Sub

    ''' <summary>
    ''' Empties all nine equipment tables of the shared dataset, for example before switching to
    ''' another property.
    ''' </summary>
    Private Sub prvClearEquipment()
        m_dsWinPumperPal.EquipmentCompressor.Clear()
        m_dsWinPumperPal.EquipmentDataCollected.Clear()
        m_dsWinPumperPal.EquipmentGasMeter.Clear()
        m_dsWinPumperPal.EquipmentOther.Clear()
        m_dsWinPumperPal.EquipmentPlunger.Clear()
        m_dsWinPumperPal.EquipmentPumpingUnit.Clear()
        m_dsWinPumperPal.EquipmentSubPump.Clear()
        m_dsWinPumperPal.EquipmentTank.Clear()
        m_dsWinPumperPal.EquipmentWell.Clear()
    End Sub

    ''' <summary>
    ''' The table is cleared before FillByID so that rows from an earlier property or date are not
    ''' kept alongside the new ones; when bDB is False nothing is loaded or cleared.
    ''' </summary>
    Private Sub prvLoadEquipmentDataCollected(ByVal sPropertyNumber As String, ByVal dtmEquipDate As DateTime)
        If bDB Then
            Dim tEquipDataCollected As New DSWinPumperPalTableAdapters.EquipmentDataCollectedTableAdapter
            ' Each adapter gets the application's connection string before use, so all loads and
            ' saves go to the same database.
            tEquipDataCollected.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.EquipmentDataCollected.Clear()

            tEquipDataCollected.FillByID(m_dsWinPumperPal.EquipmentDataCollected, sPropertyNumber, dtmEquipDate)

        End If
    End Sub
    Private Sub prvLoadEquipmentGasMeter(ByVal sPropertyNumber As String, ByVal dtmEquipDate As DateTime)
        If bDB Then
            Dim tEquipGasMeter As New DSWinPumperPalTableAdapters.EquipmentGasMeterTableAdapter
            tEquipGasMeter.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.EquipmentGasMeter.Clear()

            tEquipGasMeter.FillByID(m_dsWinPumperPal.EquipmentGasMeter, sPropertyNumber, dtmEquipDate)

        End If
    End Sub
    Private Sub prvLoadEquipmentTank(ByVal sPropertyNumber As String, ByVal dtmEquipDate As DateTime)
        If bDB Then
            Dim tEquipTank As New DSWinPumperPalTableAdapters.EquipmentTankTableAdapter
            tEquipTank.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.EquipmentTank.Clear()

            ' The tank adapter uses FillBy with the same key pair as the other FillByID calls.
            tEquipTank.FillBy(m_dsWinPumperPal.EquipmentTank, sPropertyNumber, dtmEquipDate)

        End If
    End Sub


    ''' <summary>
    ''' Unlike the three loaders above, this and the following loaders take the key from the form
    ''' fields m_sPropertyNumber and m_dtmDate, so those fields must be set before the call.
    ''' </summary>
    Private Sub prvLoadEquipmentPumpingUnit()
        If bDB Then
            Dim tEquipPumpingUnit As New DSWinPumperPalTableAdapters.EquipmentPumpingUnitTableAdapter
            tEquipPumpingUnit.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentPumpingUnit.Clear()
            tEquipPumpingUnit.FillByID(m_dsWinPumperPal.EquipmentPumpingUnit, m_sPropertyNumber, m_dtmDate)
        End If
    End Sub
    ''' <summary>
    ''' Same as prvLoadEquipmentPumpingUnit but fills through FillLastByID with the same property
    ''' and date.
    ''' </summary>
    Private Sub prvLoadEquipmentPumpingUnitLast()
        If bDB Then
            Dim tEquipPumpingUnit As New DSWinPumperPalTableAdapters.EquipmentPumpingUnitTableAdapter
            tEquipPumpingUnit.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentPumpingUnit.Clear()
            tEquipPumpingUnit.FillLastByID(m_dsWinPumperPal.EquipmentPumpingUnit, m_sPropertyNumber, m_dtmDate)
        End If
    End Sub
    Private Sub prvLoadEquipmentPlunger()
        If bDB Then
            Dim tEquipPlunger As New DSWinPumperPalTableAdapters.EquipmentPlungerTableAdapter
            tEquipPlunger.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentPlunger.Clear()
            tEquipPlunger.FillByID(m_dsWinPumperPal.EquipmentPlunger, m_sPropertyNumber, m_dtmDate)
        End If
    End Sub


    Private Sub prvLoadEquipmentCompressor()
        If bDB Then
            Dim tEquipCompressor As New DSWinPumperPalTableAdapters.EquipmentCompressorTableAdapter
            tEquipCompressor.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentCompressor.Clear()
            tEquipCompressor.FillByID(m_dsWinPumperPal.EquipmentCompressor, m_sPropertyNumber, m_dtmDate)
        End If
    End Sub
    ''' <summary>
    ''' Compressor counterpart of prvLoadEquipmentPumpingUnitLast, using FillLastByID.
    ''' </summary>
    Private Sub prvLoadEquipmentCompressorLast()
        If bDB Then
            Dim tEquipCompressor As New DSWinPumperPalTableAdapters.EquipmentCompressorTableAdapter
            tEquipCompressor.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentCompressor.Clear()
            tEquipCompressor.FillLastByID(m_dsWinPumperPal.EquipmentCompressor, m_sPropertyNumber, m_dtmDate)
        End If
    End Sub



    Private Sub prvLoadEquipmentSubPump()
        If bDB Then
            Dim tEquipSubPump As New DSWinPumperPalTableAdapters.EquipmentSubPumpTableAdapter
            tEquipSubPump.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentSubPump.Clear()
            tEquipSubPump.FillByID(m_dsWinPumperPal.EquipmentSubPump, m_sPropertyNumber, m_dtmDate)
        End If
    End Sub

    Private Sub prvLoadEquipmentWell()
        If bDB Then
            Dim tEquipWell As New DSWinPumperPalTableAdapters.EquipmentWellTableAdapter
            tEquipWell.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentWell.Clear()
            tEquipWell.FillByID(m_dsWinPumperPal.EquipmentWell, m_sPropertyNumber, m_dtmDate)
        End If
    End Sub
    Private Sub prvLoadEquipmentOther()
        If bDB Then
            Dim tEquipOther As New DSWinPumperPalTableAdapters.EquipmentOtherTableAdapter
            tEquipOther.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentOther.Clear()
            tEquipOther.FillByID(m_dsWinPumperPal.EquipmentOther, m_sPropertyNumber, m_dtmDate)
        End If
    End Sub


    ''' <summary>
    ''' Commits the bound edit, updates the lease flags from the changed row, then writes every
    ''' data-collected change through the adapter.
    ''' </summary>
    Private Sub prvSaveEquipmentDataCollected()
        If bDB Then
            Dim tEquipDataCollected As New DSWinPumperPalTableAdapters.EquipmentDataCollectedTableAdapter
            tEquipDataCollected.Connection.ConnectionString = sConnString

            Dim bIsWell As Boolean = False
            Dim bIsLease As Boolean = False

            ' EndEdit pushes the pending edit from the binding source into the table; without it
            ' GetChanges would miss the row being edited.
            m_bsEquipmentDataCollected.EndEdit()
            ' GetChanges returns Nothing when nothing changed, which skips the lease flag update
            ' but still calls Update.
            Dim dtDataCollected As EquipmentDataCollectedDataTable = m_dsWinPumperPal.EquipmentDataCollected.GetChanges
            If dtDataCollected IsNot Nothing Then
                ' Only the first changed row is used for the flags. Deleted rows are skipped
                ' because reading fields of a deleted DataRow throws.
                If dtDataCollected.Rows(0).RowState <> DataRowState.Deleted Then
                    prvUpdateM_dtLease2(dtDataCollected.Rows(0), bIsWell, bIsLease)
                    ' The same flags are copied into the lease summary item the binding source is
                    ' on, so the visible summary matches m_dtLease.
                    m_bsLeaseSummary.Current("IsWell") = bIsWell
                    m_bsLeaseSummary.Current("IsLease") = bIsLease
                End If
            End If


            tEquipDataCollected.Update(m_dsWinPumperPal.EquipmentDataCollected)
        End If
    End Sub

    ''' <summary>
    ''' Row-based variant: takes the row directly instead of reading changes from the bound table,
    ''' and saves it through InsertUpdateEquipDataCollected.
    ''' </summary>
    Private Sub prvSaveEquipmentDataCollected2(ByVal drDataCollected As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentDataCollectedRow)
        If bDB Then
            Dim bIsWell As Boolean = False
            Dim bIsLease As Boolean = False

            If drDataCollected IsNot Nothing Then
                If drDataCollected.RowState <> DataRowState.Deleted Then
                    prvUpdateM_dtLease2(drDataCollected, bIsWell, bIsLease)
                    m_bsLeaseSummary.Current("IsWell") = bIsWell
                    m_bsLeaseSummary.Current("IsLease") = bIsLease
                End If
            End If

            InsertUpdateEquipDataCollected(drDataCollected)
        End If
    End Sub

    ''' <summary>
    ''' Works out IsWell and IsLease for the row's property and stores them in the matching
    ''' m_dtLease row. IsLease is True if any of the gas meter, tanks, water meter or run tickets
    ''' flags is set; IsWell follows the well test flag alone. For example, tanks set and well test
    ''' set gives IsLease True and IsWell True.
    ''' </summary>
    Private Sub prvUpdateM_dtLease2(ByRef drDataCollected As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentDataCollectedRow, _
                                    ByRef bIsWell As Boolean, ByRef bIsLease As Boolean)
        Dim sPropertyNumber As String = ""

        sPropertyNumber = CStr(drDataCollected.Item("PropertyNumber"))

        Dim drLease As DSWinPumperPal.LeaseRow
        drLease = m_dtLease.FindByPropertyNumber(sPropertyNumber)

        ' The outputs are reset first, so a property with no lease row returns False for both, and
        ' the callers write those Falses into the summary.
        bIsWell = False
        bIsLease = False

        If drLease IsNot Nothing Then

            If MNBln(drDataCollected.Item("EquipDatGasMeter")) Or _
                MNBln(drDataCollected.Item("EquipDatTanks")) Or _
                MNBln(drDataCollected.Item("EquipDatWaterMeter")) Or _
                MNBln(drDataCollected.Item("EquipDatRunTickets")) Then

                bIsLease = True
            End If

            If MNBln(drDataCollected.Item("EquipDatWellTest")) Then
                bIsWell = True
            End If

            drLease.Item("IsWell") = bIsWell
            drLease.Item("IsLease") = bIsLease
        End If

        ' AcceptChanges marks the lease edits as unchanged, so they do not appear as pending
        ' changes in m_dtLease.
        m_dtLease.AcceptChanges()
    End Sub


    Private Sub prvSaveEquipmentGasMeter()
        If bDB Then

            Dim tEquipGasMeter As New DSWinPumperPalTableAdapters.EquipmentGasMeterTableAdapter
            tEquipGasMeter.Connection.ConnectionString = sConnString

            ' EndEdit commits the grid edit in progress before Update reads the table's row
            ' states.
            m_bsEquipmentGasMeter.EndEdit()
            tEquipGasMeter.Update(m_dsWinPumperPal.EquipmentGasMeter)

        End If
    End Sub

    Private Sub prvSaveEquipmentGasMeter2(ByVal drGasMeter As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentGasMeterRow)
        InsertUpdateEquipGasMeter(drGasMeter)
    End Sub

    Private Sub prvSaveEquipmentTank()
        If bDB Then

            Dim tEquipTank As New DSWinPumperPalTableAdapters.EquipmentTankTableAdapter
            tEquipTank.Connection.ConnectionString = sConnString

            ' Same commit-then-update order as the gas meter save, so the tank row being edited is
            ' included.
            m_bsEquipmentTank.EndEdit()
            tEquipTank.Update(m_dsWinPumperPal.EquipmentTank)

        End If
    End Sub

    Private Sub prvSaveEquipmentTank2(ByVal dtTanks As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentTankDataTable)
        InsertUpdateEquipTanks(dtTanks)

    End Sub

    ''' <summary>
    ''' Saves pumping unit changes, prompting only when the table actually has changes, so an
    ''' unchanged unit never shows the question.
    ''' </summary>
    Private Sub prvSaveEquipmentPumpingUnit(ByVal bSavePrompt As Boolean)
        If bDB Then
            Dim tEquipPumpingUnit As New DSWinPumperPalTableAdapters.EquipmentPumpingUnitTableAdapter
            tEquipPumpingUnit.Connection.ConnectionString = sConnString

            m_bsEquipmentPumpingUnit.EndEdit()

            If m_dsWinPumperPal.EquipmentPumpingUnit.GetChanges IsNot Nothing Then
                If bSavePrompt = True Then
                    r = YesNoQuestionMsg("Want to save equipment?", sApp, MessageBoxDefaultButton.Button1)
                Else
                    r = Windows.Forms.DialogResult.Yes
                End If
                If r = Windows.Forms.DialogResult.Yes Then
                    tEquipPumpingUnit.Update(m_dsWinPumperPal.EquipmentPumpingUnit)
                Else
                    ' On No, the table is refilled from the database for the current property and
                    ' date instead of being saved.
                    tEquipPumpingUnit.FillByID(m_dsWinPumperPal.EquipmentPumpingUnit, m_sPropertyNumber, m_dtmDate)
                End If
            End If
        End If
    End Sub


End Class
