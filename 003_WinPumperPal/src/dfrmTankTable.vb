' Edits a tank's strapping table, where each row gives a cumulative level in quarter inches and
' the barrels per quarter inch between the previous row's level and that level. The table lives on
' the current EquipmentTank row as a pipe-delimited string. LoadGrid parses that string into the
' grid, SaveGrid validates the grid and rebuilds the string, and TankStockFromStrap sums the rows
' to turn a level into barrels. OK writes the string, the full-tank volume and, for vertical
' tanks, barrels per inch back to the tank; Calc only displays the volume. Rows can also be
' replaced from a CSV, either a template in the Templates folder or a file the user picks.
Imports WinPumperPal
Imports WinPumperPal.Util
Imports WinPumperPal_DataAccessPkg.dsPumperPal
Namespace Global.WinPumperPal
Public Class dfrmTankTable
    ''' <summary>
    ''' Working level split into feet, inches and quarters; after a save or calc it holds the
    ''' full-tank level derived from MaxIncrements.
    ''' </summary>
    Private iFtOil, iInOil, iQtrOil As Int32
    Private iFtWtr, iInWtr, iQtrWtr As Int32
    Private fBblOil, fBblWtr As Single
    ''' <summary>
    ''' Set by SaveGrid to the QtrIncr of the last grid row, taken as the full-tank level in quarter
    ''' inches.
    ''' </summary>
    Private MaxIncrements As Int32
    ''' <summary>
    ''' Strap string in the form "count|qtr1|bbl1|qtr2|bbl2|...|", read by LoadGrid and
    ''' TankStockFromStrap and rebuilt by SaveGrid.
    ''' </summary>
    Private sTankStrap As String
    Private iTankNo As Int32
    Private dTankCalcVol As Double
    ''' <summary>
    ''' Grid data source; ImportTankTableCSV swaps in a new instance only after a CSV has parsed
    ''' fully.
    ''' </summary>
    Private dtTankTable As New TankTableDataTable
    Private drTankTable As TankTableRow

    Private Sub BtnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        ' Nothing is written to the tank record unless SaveGrid produces a non-empty strap string.
        If SaveGrid(MaxIncrements) Then
            ' Splits the full-tank quarter count into feet, inches and quarters, e.g. 197 gives 4
            ' ft (192), 1 in (4) and 1 qtr.
            iFtOil = Int(MaxIncrements / (12 * 4))
            iInOil = Int(MaxIncrements - (iFtOil * 12 * 4)) / 4
            iQtrOil = MaxIncrements - ((iFtOil * 12) + (iInOil)) * 4

            ' Only the oil level is passed, so the barrels returned are the volume at the last
            ' strap row, which is stored as CalcVolume.
            Call TankStockFromStrap(sTankStrap, iFtOil, iInOil, iQtrOil, fBblOil, 0, 0, 0, fBblWtr)
            dTankCalcVol = fBblOil
            ' Values are written to the EquipmentTank row at the binding source's current
            ' position, which is the tank that opened this form.
            WinPumperPal.m_dsWinPumperPal.EquipmentTank(WinPumperPal.m_bsEquipmentTank.Position)("TankStrap") = sTankStrap
            WinPumperPal.m_dsWinPumperPal.EquipmentTank(WinPumperPal.m_bsEquipmentTank.Position)("CalcVolume") = dTankCalcVol
            If WinPumperPal.m_dsWinPumperPal.EquipmentTank(WinPumperPal.m_bsEquipmentTank.Position)("Type") = "VERTICAL" Then
                Dim dTankHeight As Double = WinPumperPal.m_dsWinPumperPal.EquipmentTank(WinPumperPal.m_bsEquipmentTank.Position)("Height")
                Dim dBblPerInch As Double
                ' Height is multiplied by 12 to get inches, e.g. 100 bbl over a 10 ft tank gives
                ' 100 / 120 ≈ 0.833 bbl per inch; a zero height leaves BblPerInch unchanged.
                If dTankHeight > 0.0 Then
                    dBblPerInch = dTankCalcVol / (dTankHeight * 12.0)
                    WinPumperPal.m_dsWinPumperPal.EquipmentTank(WinPumperPal.m_bsEquipmentTank.Position)("BblPerInch") = dBblPerInch
                End If
            Else
                ' Non-vertical tanks get 0 because volume per inch is not constant for them.
                WinPumperPal.m_dsWinPumperPal.EquipmentTank(WinPumperPal.m_bsEquipmentTank.Position)("BblPerInch") = 0
            End If
            Me.Close()
        Else
            Call ErrMsg("Tank strap table is invalid. The table can not be saved until the errors or corrected.", sApp)
        End If
    End Sub
    Private Sub dfrmTankTable_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Clearing bLoaded keeps cboCommonTanks_SelectedIndexChanged from offering an import while
        ' the combo is being filled.
        bLoaded = False
        Me.Text = "Tank" & WinPumperPal.m_dsWinPumperPal.EquipmentTank(WinPumperPal.m_bsEquipmentTank.Position)("TankNo") & " Table"
        ' MNStr and MNDbl are used so a null TankStrap or CalcVolume can still be read in; an
        ' empty strap makes LoadGrid show blank rows.
        sTankStrap = MNStr(WinPumperPal.m_dsWinPumperPal.EquipmentTank(WinPumperPal.m_bsEquipmentTank.Position)("TankStrap"))
        dTankCalcVol = MNDbl(WinPumperPal.m_dsWinPumperPal.EquipmentTank(WinPumperPal.m_bsEquipmentTank.Position)("CalcVolume"))
        LoadGrid()
        Dim aryFiles = GetFiles(sAppFolder + "Templates\", "Tank-*.csv")
        cboCommonTanks.Properties.Items.Clear()
        cboCommonTanks.Properties.Items.Add("<None>")
        For Each sFile In aryFiles
            ' Mid from position 6 drops the five-character "Tank-" prefix, so the combo lists only
            ' the tank name that cboCommonTanks_SelectedIndexChanged adds the prefix back to.
            Dim sx = Mid(GetFileNameWithoutExtension(sFile), 6)
            cboCommonTanks.Properties.Items.Add(sx)
        Next
        ' A count of one means only "<None>" was added because no templates were found, so the
        ' picker and its label are hidden.
        If cboCommonTanks.Properties.Items.Count = 1 Then
            cboCommonTanks.Visible = False
            lblCommonTanks.Visible = False
        Else
            cboCommonTanks.Text = cboCommonTanks.Properties.Items(0)    ' = "<None>"
        End If
        bLoaded = True
    End Sub

    Private Sub btnCalc_Click(sender As System.Object, e As System.EventArgs) Handles btnCalc.Click
        ' Same derivation as OK, but the result is only displayed. Integer division gives whole
        ' inches, with the remainder left as quarters.
        If SaveGrid(MaxIncrements) Then
            iFtOil = Int(MaxIncrements / (12 * 4))
            iInOil = (MaxIncrements - (iFtOil * 12 * 4)) \ 4
            iQtrOil = MaxIncrements - ((iFtOil * 12) + (iInOil)) * 4

            Call TankStockFromStrap(sTankStrap, iFtOil, iInOil, iQtrOil, fBblOil, 0, 0, 0, fBblWtr)
            dTankCalcVol = fBblOil
            txtFt.Text = Format(iFtOil, "0")
            txtIn.Text = Format(iInOil, "0")
            txtQtr.Text = Format(iQtrOil, "0")
            lblBbl.Text = Format(fBblOil, "0.00")

        Else
            ' When SaveGrid fails, the display is blanked so no stale volume is shown.
            lblBbl.Text = ""
            txtFt.Text = Nothing
            txtIn.Text = Nothing
            txtQtr.Text = Nothing
        End If
    End Sub
    Private Sub LoadGrid()
        ' Load the grid from the tank strapping string
        ' e.g. sTankStrap = "4|1|.12345|24|.23456|49|.34567|789"
        Dim iMaxIncr As Int32
        Dim strapData() As String = Split(sTankStrap, "|")
        ' Split returns a single element for a string with no pipes, including an empty string, so
        ' that case starts six blank rows instead of parsing.
        If strapData.Length = 1 Then
            ' Initialize a blank tank table
            iMaxIncr = 0
            ' Add blank rows to the grid.
            For iRow As Int32 = 1 To 6
                drTankTable = dtTankTable.NewRow
                dtTankTable.AddTankTableRow(drTankTable)
            Next
        Else
            iMaxIncr = Int(strapData(0))
            ' The arrays are sized count+1 and filled from index 1.
            Dim iQtrIncr(iMaxIncr) As Int32
            Dim fBblPerIncr(iMaxIncr) As Single
            For iCnt As Int32 = 1 To iMaxIncr
                ' Pairs start after the count, e.g. row 1 reads elements 1 and 2 and row 2 reads
                ' elements 3 and 4; the empty element after the trailing pipe is never read.
                Dim pos As Int32 = 2 * (iCnt - 1) + 1
                iQtrIncr(iCnt) = Int(strapData(pos))
                fBblPerIncr(iCnt) = strapData(pos + 1)
                drTankTable = dtTankTable.NewRow
                drTankTable.QtrIncr = iQtrIncr(iCnt)
                drTankTable.BblPerIncr = fBblPerIncr(iCnt)
                dtTankTable.AddTankTableRow(drTankTable)
            Next
        End If
        grd.DataSource = dtTankTable

    End Sub
    ''' <summary>
    ''' Returns False by default and sets MaxIncrements only when at least one row is kept. Rows are
    ''' written in grid order without sorting, and TankStockFromStrap relies on QtrIncr rising from
    ''' row to row.
    ''' </summary>
    Private Function SaveGrid(ByRef MaxIncrements As Integer) As Boolean
        '
        Dim iMaxRows = dtTankTable.Rows.Count
        ' The arrays are sized from the row count taken before deletion, so they are always large
        ' enough for the rows that remain.
        Dim iQtrIncr(iMaxRows) As Int32
        Dim fBblPerIncr(iMaxRows) As Single
        sTankStrap = ""
        ' Delete all rows that have blank Bbl/Incr
        For iRow As Int32 = dtTankTable.Rows.Count - 1 To 0 Step -1
            If Not IsNumeric(dtTankTable.Rows(iRow)("BblPerIncr")) Then
                dtTankTable.Rows(iRow).Delete()
            End If
        Next
        ' AcceptChanges removes the deleted rows from Rows; otherwise the loop below would still
        ' meet them.
        dtTankTable.AcceptChanges()
        grd.RefreshDataSource()

        Dim iCnt As Int32
        For Each oRow As TankTableRow In dtTankTable.Rows
            If IsNumeric(oRow("QtrIncr")) Then
                iQtrIncr(iCnt) = MNInt(oRow("QtrIncr"))
            Else
                ErrMsg(String.Format("'Qtr Incr' in row {0} must be numeric.  Strapping table can not be saved until this error is corrected.", iCnt + 1), sApp)
                Return False
            End If
            ' Barrels per increment are rounded to five decimal places before going into the strap
            ' string.
            fBblPerIncr(iCnt) = Math.Round(CDbl(oRow("BblPerIncr")), 5)
            sTankStrap = sTankStrap & Trim(iQtrIncr(iCnt).ToString) & "|" & Trim(fBblPerIncr(iCnt).ToString) & "|"
            iCnt += 1
        Next
        iMaxRows = dtTankTable.Rows.Count
        If sTankStrap.Trim.Length > 0 Then
            ' Str puts a leading space before positive numbers, which Trim removes before the row
            ' count is put in front of the string.
            sTankStrap = Trim(Str(iMaxRows)) & "|" & sTankStrap
            SaveGrid = True
            MaxIncrements = MNInt(dtTankTable.Rows(iMaxRows - 1)("QtrIncr"))
        End If
    End Function

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnAddRow_Click(sender As System.Object, e As System.EventArgs) Handles btnAddRow.Click
        drTankTable = dtTankTable.NewRow
        dtTankTable.AddTankTableRow(drTankTable)
    End Sub

    Private Sub btnInsertRow_Click(sender As System.Object, e As System.EventArgs) Handles btnInsertRow.Click
        drTankTable = dtTankTable.NewRow
        dtTankTable.Rows.InsertAt(drTankTable, gv.FocusedRowHandle)
    End Sub

    Private Sub btnDeleteRow_Click(sender As System.Object, e As System.EventArgs) Handles btnDeleteRow.Click
        gv.DeleteRow(gv.FocusedRowHandle)
    End Sub

    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        dtTankTable.Clear()
        For iRow As Int32 = 1 To 6
            drTankTable = dtTankTable.NewRow
            dtTankTable.AddTankTableRow(drTankTable)
        Next
        grd.RefreshDataSource()
    End Sub
    ''' <summary>
    ''' Converts each level to quarter inches and adds, row by row, each row's rate times the
    ''' quarters it covers above the previous row's level. Index 0 of the arrays stays 0, so the
    ''' first row starts at level zero. For example, with rows (24, 0.5) and (48, 0.6), a level of 8
    ''' in (32 qtrs) gives 0.5*24 + 0.6*8 = 16.8 bbl. A level above the last row counts only up to
    ''' that row. A zero level returns 0.
    ''' </summary>
    Public Shared Sub TankStockFromStrap(ByVal sTankStrap As String, _
                                  ByVal iFtOil As Int32, ByVal iInOil As Int32, ByVal iQtrOil As Int32, ByRef fBblOil As Single, _
                                  ByVal iFtWtr As Int32, ByVal iInWtr As Int32, ByVal iQtrWtr As Int32, ByRef fBblWtr As Single)
        Dim iTotQtrOil, iTotQtrWtr As Int32
        Dim fBblPerIncr() As Single
        Dim iQtrIncr() As Int32
        Dim strapData() As String = Split(sTankStrap, "|")
        Dim iMaxIncr As Int32 = strapData(0)
        ReDim iQtrIncr(iMaxIncr), fBblPerIncr(iMaxIncr)
        For iCnt As Int32 = 1 To iMaxIncr
            Dim pos As Int32 = 2 * (iCnt - 1) + 1
            iQtrIncr(iCnt) = Int(strapData(pos))
            fBblPerIncr(iCnt) = strapData(pos + 1)
        Next
        iTotQtrOil = (iFtOil * 12 * 4) + (iInOil * 4) + (iQtrOil)
        iTotQtrWtr = (iFtWtr * 12 * 4) + (iInWtr * 4) + (iQtrWtr)
        fBblOil = 0.0# : fBblWtr = 0.0#
        If iTotQtrOil > 0 Then
            For iCnt As Int32 = 1 To iMaxIncr
                ' A level above this row's top counts the whole row; otherwise only the part up to
                ' the level counts, and the loop stops.
                If iTotQtrOil > iQtrIncr(iCnt) Then
                    fBblOil = fBblOil + (fBblPerIncr(iCnt) * (iQtrIncr(iCnt) - iQtrIncr(iCnt - 1)))
                Else
                    fBblOil = fBblOil + (fBblPerIncr(iCnt) * (iTotQtrOil - iQtrIncr(iCnt - 1)))
                    Exit For
                End If
            Next
        End If
        ' Water is totalled the same way on its own level, using the same table.
        If iTotQtrWtr > 0 Then
            For iCnt As Int32 = 1 To iMaxIncr
                If iTotQtrWtr > iQtrIncr(iCnt) Then
                    fBblWtr = fBblWtr + (fBblPerIncr(iCnt) * (iQtrIncr(iCnt) - iQtrIncr(iCnt - 1)))
                Else
                    fBblWtr = fBblWtr + (fBblPerIncr(iCnt) * (iTotQtrWtr - iQtrIncr(iCnt - 1)))
                    Exit For
                End If
            Next
        End If

    End Sub

    Private Sub gv_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gv.CellValueChanged

        ' Editing any of the first three columns (Ft, In2, Qtr) recomputes QtrIncr as ft*48 + in*4
        ' + qtr, e.g. 2 ft 3 in 1 qtr gives 109.
        Select Case e.Column.AbsoluteIndex
            Case 0, 1, 2
                ' Calc the quarter increments
                Dim sngQtrIncr As Int16
                sngQtrIncr = _
                    MNInt(gv.GetRowCellValue(e.RowHandle, "Ft")) * 48 + _
                    MNInt(gv.GetRowCellValue(e.RowHandle, "In2")) * 4 + _
                    MNInt(gv.GetRowCellValue(e.RowHandle, "Qtr"))
                gv.SetRowCellValue(e.RowHandle, "QtrIncr", sngQtrIncr)
        End Select

    End Sub

    Private Sub RepositoryItemTextEdit_ParseEditValue(sender As Object, e As DevExpress.XtraEditors.Controls.ConvertEditValueEventArgs) Handles RepositoryItemTextEdit.ParseEditValue
        ' An empty entry becomes DBNull so the cell stays blank. SaveGrid then drops a row whose
        ' BblPerIncr is blank.
        If String.IsNullOrEmpty(e.Value.ToString()) Then
            e.Value = DBNull.Value
            e.Handled = True
            Return
        End If
        If TypeOf e.Value Is [String] Then
            Try
                ' Text that cannot be converted is left as it was typed.
                e.Value = Convert.ToDecimal(e.Value)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ImportTankTableCSV(ByVal sCSVFile As String)
        Dim bColFt, bColIn, bColQtr, bColBbl, bColBblPerIncr As Boolean
        Dim iColFt, iColIn, iColQtr, iColBbl, iColBblPerIncr As Integer
        Dim iTempFt, iTempIn, iTempQtr As Integer
        Dim dBblPerIncr As Double
        Dim dBbl As Double
        ' A local table shadows the field, so the grid only changes if every CSV row parses; any
        ' error returns and leaves the current rows in place.
        Dim dtTankTable As New TankTableDataTable
        ' Read the tank table from a CSV file.
        ' The file can contain any or all of the 5 columns in the tank table record
        Dim m_oCSVReader As New CSVReader(sCSVFile)
        Dim iRowNbr As Integer
        Dim dtImportTable As DataTable
        Dim sErrMsg As String = ""
        dtImportTable = m_oCSVReader.ReadFile("TankTable", sErrMsg, 0)
        If sErrMsg.Trim.Length > 0 Then
            sMsg = "Error loading Lookup CSV file '" & sCSVFile & "'. " & sErrMsg
            ErrMsg(sMsg, "")
            Return
        End If
        Dim sColName As String = ""
        ' Find out which columns are included in the file
        For iCol As Integer = 0 To dtImportTable.Columns.Count - 1
            sColName = dtImportTable.Columns(iCol).ColumnName
            ' Column names are matched without regard to case or outside spaces; any other column
            ' stops the import.
            Select Case UCase(sColName).Trim
                Case "FT"
                    bColFt = True
                    iColFt = iCol
                Case "IN"
                    bColIn = True
                    iColIn = iCol
                Case "QTR"
                    bColQtr = True
                    iColQtr = iCol
                Case "BBL"
                    bColBbl = True
                    iColBbl = iCol
                Case "BBLPERINCR"
                    bColBblPerIncr = True
                    iColBblPerIncr = iCol
                Case Else
                    ErrMsg(sColName & " is not a valid column name. Must be Ft, In, Qtr, Bbl or BblPerIncr.", "")
                    Return
            End Select
        Next
        If Not (bColBbl Or bColBblPerIncr) Then
            ErrMsg("Bbl or BblPerIncr column is required", "")
            Return
        End If
        ' Ft alone is not enough; an In or a Qtr column must be present.
        If Not (bColIn Or bColQtr) Then
            ErrMsg("In or Qtr column is required", "")
            Return
        End If

        Dim dPrevBbl As Double
        Dim iQtrIncr, iPrevQtrIncr As Integer
        iRowNbr = 1
        For Each drImportRow As DataRow In dtImportTable.Rows
            iQtrIncr = 0 : dBblPerIncr = 0.0# : dBbl = 0.0#
            Try
                ' Get strapping rows from new table

                If bColFt Then
                    iTempFt = Int(drImportRow(iColFt))
                    iQtrIncr = iQtrIncr + 48 * iTempFt
                End If
                If bColIn Then
                    iTempIn = Int(drImportRow(iColIn))
                    iQtrIncr = iQtrIncr + 4 * iTempIn
                End If
                If bColQtr Then
                    iTempQtr = Int(drImportRow(iColQtr))
                    iQtrIncr = iQtrIncr + iTempQtr
                End If
                ' With only cumulative Bbl, the rate is the barrel change over the quarter change
                ' since the previous row. The previous row starts at 0 bbl and 0 qtrs, e.g. 10 bbl
                ' at 48 then 22 bbl at 96 gives 10/48 and then 0.25. A row whose level equals the
                ' previous row's level gets a rate of 0.
                If bColBbl Then
                    If Not bColBblPerIncr Then
                        dBbl = drImportRow(iColBbl)
                        If iQtrIncr <> iPrevQtrIncr Then
                            dBblPerIncr = (dBbl - dPrevBbl) / (iQtrIncr - iPrevQtrIncr)
                        End If
                    End If
                End If
                ' When both columns are present, BblPerIncr is used as given and Bbl is ignored.
                If bColBblPerIncr Then
                    dBblPerIncr = drImportRow(iColBblPerIncr)
                End If

                ' Values from this row become the starting point for the next row's rate.
                dPrevBbl = dBbl : iPrevQtrIncr = iQtrIncr
                iRowNbr += 1

                ' Create a "tank strap" table row
                drTankTable = dtTankTable.NewRow
                drTankTable.Item("Ft") = iTempFt
                drTankTable.Item("In2") = iTempIn
                drTankTable.Item("Qtr") = iTempQtr
                drTankTable.Item("QtrIncr") = iQtrIncr
                drTankTable.Item("BblPerIncr") = dBblPerIncr
                dtTankTable.AddTankTableRow(drTankTable)
            Catch exp As Exception
                ErrMsg("Error loading tank strapping data in row " & iRowNbr.ToString.Trim + vbCrLf & exp.Message, "")
                Return
            End Try
        Next

        Me.dtTankTable = dtTankTable
        grd.DataSource = Me.dtTankTable
        ' Running Calc validates the new rows through SaveGrid and shows the full-tank level and
        ' volume.
        btnCalc.PerformClick()
    End Sub

    Private Sub cboCommonTanks_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboCommonTanks.SelectedIndexChanged
        ' Ignores the change made while the form fills the combo, and the "<None>" choice.
        If Not bLoaded Then Return
        Dim sCommonTank As String
        If cboCommonTanks.Text = "<None>" Then Return
        ' The default button is the second one, so pressing Enter does not replace the current
        ' rows.
        r = YesNoQuestionMsg("Want to load strapping information for '" + cboCommonTanks.Text + "'.  This will replace the current strappings.", "", MessageBoxDefaultButton.Button2)
        If r <> System.Windows.Forms.DialogResult.Yes Then Return
        ' Rebuilds the template path that the Load handler stripped to a bare tank name.
        sCommonTank = sAppFolder + "Templates\Tank-" & cboCommonTanks.Text & ".csv"
        ImportTankTableCSV(sCommonTank)

    End Sub

    Private Sub btnLoadCSV_Click(sender As System.Object, e As System.EventArgs) Handles btnLoadCSV.Click
        ofd.Title = "Add File"
        ofd.Filter = "CSV Files (*.csv)|*.csv"
        ofd.DefaultExt = "csv"
        ' The file dialog opens in the user folder, and cancelling it ends the load with no
        ' change.
        ofd.InitialDirectory = sUserFolder
        ofd.FileName = ""

        If ofd.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
        Dim sLookupsCSVFile As String = ofd.FileName

        r = YesNoQuestionMsg("Want to load strapping information for '" + sLookupsCSVFile + "'.  This will replace the current strappings.", "", MessageBoxDefaultButton.Button2)
        If r <> System.Windows.Forms.DialogResult.Yes Then Return
        ImportTankTableCSV(sLookupsCSVFile)
    End Sub
End Class
End Namespace
