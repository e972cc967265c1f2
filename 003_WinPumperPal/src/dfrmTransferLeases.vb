' Moves the checked leases out of the open route database into another route file that the user
' picks, then deletes them from the open route. The OK handler checks the target file and the
' checked list, opens a log window, and stops unless a backup succeeds. For each property number
' it writes the lease row to the target first through TransferLease, then copies the daily,
' monthly and equipment rows with one Transfer method per table, and deletes the source lease
' last. Every Transfer method reports through the LogViewer field, so the handler creates that
' window before calling any of them. The two ItemCheck handlers let the first two list entries set
' the checks on the remaining entries.
Imports WinPumperPal_DataAccessPkg

Public Class dfrmTransferLeases
    ''' <summary>
    ''' Path of the target route file, copied from the text box on each OK click; empty or missing
    ''' paths are rejected before anything else runs.
    ''' </summary>
    Private sTransferToFileSpec As String
    ''' <summary>
    ''' Connection string for the target route file, built from the path above; every adapter except
    ''' taLease is pointed at it.
    ''' </summary>
    Private sTransferToConnString As String
    ''' <summary>
    ''' Rows shown in the checked list, supplied through DtReportLeases; they need LeaseName and
    ''' PropertyNumber columns because Load binds to those names.
    ''' </summary>
    Private m_dtReportLeases As DataTable
    ''' <summary>
    ''' Checked property numbers as a quoted, comma-separated list, e.g. '101','205'; the OK handler
    ''' only tests it for emptiness.
    ''' </summary>
    Private sPropertyNumbers As String
    ''' <summary>
    ''' The same property numbers without quotes, e.g. 101,205; the OK handler splits this value to
    ''' drive the per-lease loop.
    ''' </summary>
    Private sPropertyNumbers2 As String
    ''' <summary>
    ''' Log window shared by the OK handler and every Transfer method; it is Nothing until the OK
    ''' handler creates it.
    ''' </summary>
    Private LogViewer As frmLogViewer

    Private Sub dfrmTransferLeases_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list is bound when the form loads, so DtReportLeases must be set before the form is
        ' shown; a table assigned later is never bound.
        lstLeases.DataSource = m_dtReportLeases
        lstLeases.DisplayMember = "LeaseName"
        lstLeases.ValueMember = "PropertyNumber"
        ' Checks the first entry by default; this assumes the bound table has at least one row, or
        ' the index is out of range.
        lstLeases.SetItemChecked(0, True)
        ' When run from the IDE, the target box is prefilled so the dialog can be skipped during
        ' testing; other runs start with the box empty.
        If IsIDE() Then txtTransferTo.Text = "C:\VBDotNETProg\WinPumperPalSol\WinPumperPal\bin\Debug\Data\NORTHERN MID-CONTINENT_0205.sdf"

    End Sub

    ''' <summary>
    ''' Lets the user browse for the target .sdf route file, starting in sDataFolder.
    ''' </summary>
    Private Sub btnTransferTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransferTo.Click
        Dim sFile As String

        With ofd
            .Title = "Select Database"
            .Filter = "PumperPal Route Files (*.sdf)|*.sdf"
            .InitialDirectory = sDataFolder
            .FileName = ""
            ' A cancelled dialog, an empty file name or a file that no longer exists all leave the
            ' current text box value unchanged.
            If .ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            sFile = .FileName
            If sFile = "" Then Exit Sub
        End With
        If Not System.IO.File.Exists(sFile) Then
            Exit Sub
        Else
            txtTransferTo.Text = sFile
        End If
    End Sub

    ''' <summary>
    ''' Runs the whole transfer. It checks the target file, collects the checked property numbers,
    ''' opens the log and takes a backup, then moves each lease in turn. On success, and when the
    ''' target file is missing, the form closes at the end. The two early exits (no lease checked,
    ''' backup failed) leave it open so the user can correct things.
    ''' </summary>
    Private Sub btnTransferLeases_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim sWhere As String
        sTransferToFileSpec = txtTransferTo.Text
        sTransferToConnString = "Data Source=" & sTransferToFileSpec
        ' The target path must name an existing file; otherwise the Else branch at the end tells
        ' apart an empty path from a wrong one.
        If Util.FileExists(sTransferToFileSpec) Then

            Dim dtLeases As WinPumperPal_DataAccessPkg.DSWinPumperPal.LeaseDataTable
            Dim dtDaily As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyDataTable
            Dim dtDailyCompressor As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyCompressorDataTable
            Dim dtDailyDehydrator As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyDehydratorDataTable
            Dim dtDailyOtherDaily As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyOtherDailyDataTable
            Dim dtDailyOtherMonthly As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyOtherMonthlyDataTable
            Dim dtDailyPlunger As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyPlungerDataTable
            Dim dtDailyStatus As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyStatusDataTable
            Dim dtDailyTicket As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyTicketDataTable
            Dim dtDailyWellTest As WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyWellTestDataTable
            Dim dtEquipmentCompressor As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentCompressorDataTable
            Dim dtEquipmentDataCollected As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentDataCollectedDataTable
            Dim dtEquipmentGasMeter As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentGasMeterDataTable
            Dim dtEquipmentOther As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentOtherDataTable
            Dim dtEquipmentPlunger As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentPlungerDataTable
            Dim dtEquipmentPumpingUnit As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentPumpingUnitDataTable
            Dim dtEquipmentSubPump As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentSubPumpDataTable
            Dim dtEquipmentTank As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentTankDataTable
            Dim dtEquipmentWell As WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentWellDataTable
            Dim dtMonthly As WinPumperPal_DataAccessPkg.DSWinPumperPal.MonthlyDataTable

            Dim taDaily As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyTableAdapter
            Dim taDailyCompressor As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyCompressorTableAdapter
            Dim taDailyDehydrator As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyDehydratorTableAdapter
            Dim taDailyOtherDaily As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOtherDailyTableAdapter
            Dim taDailyOtherMonthly As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOtherMonthlyTableAdapter
            Dim taDailyPlunger As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyPlungerTableAdapter
            Dim taDailyStatus As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyStatusTableAdapter
            Dim taDailyTicket As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyTicketTableAdapter
            Dim taDailyWellTest As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyWellTestTableAdapter
            Dim taEquipmentCompressor As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentCompressorTableAdapter
            Dim taEquipmentDataCollected As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentDataCollectedTableAdapter
            Dim taEquipmentGasMeter As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentGasMeterTableAdapter
            Dim taEquipmentOther As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentOtherTableAdapter
            Dim taEquipmentPlunger As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentPlungerTableAdapter
            Dim taEquipmentPumpingUnit As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentPumpingUnitTableAdapter
            Dim taEquipmentSubPump As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentSubPumpTableAdapter
            Dim taEquipmentTank As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentTankTableAdapter
            Dim taEquipmentWell As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentWellTableAdapter
            ' taLease works on the open route (the source) and is used only to delete moved
            ' leases; taLease2 works on the target and is used to count, check and insert leases
            ' there.
            Dim taLease As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.LeaseTableAdapter
            Dim taLease2 As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.LeaseTableAdapter
            Dim taMonthly As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.MonthlyTableAdapter

            Dim sTransferLease() As String, iLeaseCount As Integer
            Dim sProperyNumber As String
            ' Builds both property-number lists from the checked entries in list order; entries
            ' whose value equals "0" are left out of both.
            With lstLeases.CheckedItems
                sPropertyNumbers = ""
                For idx = 0 To .Count - 1
                    ' Example: checked values 101 and 205 give sPropertyNumbers = '101','205' and
                    ' sPropertyNumbers2 = 101,205.
                    If .Item(idx) <> "0" Then
                        If sPropertyNumbers = "" Then
                            sPropertyNumbers = "'" & .Item(idx).ToString & "'"
                            sPropertyNumbers2 = .Item(idx).ToString
                        Else
                            sPropertyNumbers &= ",'" & .Item(idx).ToString & "'"
                            sPropertyNumbers2 &= "," & .Item(idx).ToString
                        End If
                    End If
                Next
            End With
            ' If nothing remains after the "0" entries are dropped, the handler stops here with
            ' the form still open and no log window created.
            If sPropertyNumbers = "" Then
                ErrMsg("Must select a lease", sApp)
                Exit Sub
            End If
            ' The Transfer methods write through LogViewer, so it must be set before any of them runs. It
            ' is shown before the backup so the backup result is visible.
            LogViewer = New frmLogViewer
            LogViewer.Title = "Results of Transfer Leases"
            ' The log file path is built by plain concatenation, so sUserFolder must already end
            ' with a path separator.
            LogViewer.LogFileSpec = sUserFolder & "TransferLeases.txt"
            LogViewer.EmailAddress = ""
            LogViewer.EmailSubject = "Results of  Transfer Leases"
            LogViewer.Show()
            ' The backup is taken before any row is written to the target or deleted from the
            ' source. A False result logs the failure and leaves the handler with the log window
            ' still showing and the form open.
            If WinPumperPal.prvBackup(sLastRoute, sBackupFolder, True, sTemp, iBackupsToRetain) Then
                LogViewer.Line = "Database backup successful"
            Else
                LogViewer.Line = "Database backup failed - transfer of leases aborted"
                Exit Sub
            End If

            ' New adapters are created on every OK click and their connection strings are set
            ' afterwards, so each run uses the path currently in the text box.
            taLease = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.LeaseTableAdapter
            taLease2 = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.LeaseTableAdapter

            taDaily = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyTableAdapter
            taDailyCompressor = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyCompressorTableAdapter
            taDailyDehydrator = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyDehydratorTableAdapter
            taDailyOtherDaily = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOtherDailyTableAdapter
            taDailyOtherMonthly = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOtherMonthlyTableAdapter
            taDailyPlunger = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyPlungerTableAdapter
            taDailyStatus = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyStatusTableAdapter
            taDailyTicket = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyTicketTableAdapter
            taDailyWellTest = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyWellTestTableAdapter
            taEquipmentDataCollected = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentDataCollectedTableAdapter
            taEquipmentGasMeter = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentGasMeterTableAdapter
            taEquipmentOther = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentOtherTableAdapter
            taEquipmentTank = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentTankTableAdapter
            taMonthly = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.MonthlyTableAdapter
            taEquipmentCompressor = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentCompressorTableAdapter
            taEquipmentPlunger = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentPlungerTableAdapter
            taEquipmentPumpingUnit = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentPumpingUnitTableAdapter
            taEquipmentSubPump = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentSubPumpTableAdapter
            taEquipmentWell = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.EquipmentWellTableAdapter

            ' Only the lease adapter for the source keeps sConnString; a change here would make
            ' the later Delete act on the target instead.
            taLease.Connection.ConnectionString = sConnString
            taLease2.Connection.ConnectionString = sTransferToConnString
            taDaily.Connection.ConnectionString = sTransferToConnString
            taDailyCompressor.Connection.ConnectionString = sTransferToConnString
            taDailyDehydrator.Connection.ConnectionString = sTransferToConnString
            taDailyOtherDaily.Connection.ConnectionString = sTransferToConnString
            taDailyOtherMonthly.Connection.ConnectionString = sTransferToConnString
            taDailyPlunger.Connection.ConnectionString = sTransferToConnString
            taDailyStatus.Connection.ConnectionString = sTransferToConnString
            taDailyTicket.Connection.ConnectionString = sTransferToConnString
            taDailyWellTest.Connection.ConnectionString = sTransferToConnString
            taEquipmentDataCollected.Connection.ConnectionString = sTransferToConnString
            taEquipmentGasMeter.Connection.ConnectionString = sTransferToConnString
            taEquipmentOther.Connection.ConnectionString = sTransferToConnString
            taEquipmentTank.Connection.ConnectionString = sTransferToConnString
            taMonthly.Connection.ConnectionString = sTransferToConnString
            taEquipmentCompressor.Connection.ConnectionString = sTransferToConnString
            taEquipmentPlunger.Connection.ConnectionString = sTransferToConnString
            taEquipmentPumpingUnit.Connection.ConnectionString = sTransferToConnString
            taEquipmentSubPump.Connection.ConnectionString = sTransferToConnString
            taEquipmentWell.Connection.ConnectionString = sTransferToConnString
            ' Each data table is created once per click and reused for every lease in the loop;
            ' each Transfer method copies whatever rows the table holds when it is called.
            dtLeases = New WinPumperPal_DataAccessPkg.DSWinPumperPal.LeaseDataTable
            dtDaily = New WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyDataTable
            dtDailyCompressor = New WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyCompressorDataTable
            dtDailyDehydrator = New WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyDehydratorDataTable
            dtDailyOtherDaily = New WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyOtherDailyDataTable
            dtDailyOtherMonthly = New WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyOtherMonthlyDataTable
            dtDailyPlunger = New WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyPlungerDataTable
            dtDailyStatus = New WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyStatusDataTable
            dtDailyTicket = New WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyTicketDataTable
            dtDailyWellTest = New WinPumperPal_DataAccessPkg.DSWinPumperPal.DailyWellTestDataTable
            dtEquipmentDataCollected = New WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentDataCollectedDataTable
            dtEquipmentGasMeter = New WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentGasMeterDataTable
            dtEquipmentOther = New WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentOtherDataTable
            dtEquipmentTank = New WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentTankDataTable
            dtMonthly = New WinPumperPal_DataAccessPkg.DSWinPumperPal.MonthlyDataTable

            dtEquipmentCompressor = New WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentCompressorDataTable
            dtEquipmentPlunger = New WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentPlungerDataTable
            dtEquipmentPumpingUnit = New WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentPumpingUnitDataTable
            dtEquipmentSubPump = New WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentSubPumpDataTable
            dtEquipmentWell = New WinPumperPal_DataAccessPkg.DSWinPumperPal.EquipmentWellDataTable

            ' The target's leases are loaded only to count them, then cleared so dtLeases can hold
            ' the source lease loaded inside the loop. Example: a target with 7 leases gives
            ' iLeaseCount = 7.
            taLease2.Fill(dtLeases)
            iLeaseCount = dtLeases.Rows.Count
            dtLeases.Clear()
            ' One pass per property number in the unquoted list; with 101,205 the loop runs twice,
            ' for "101" and "205".
            sTransferLease = sPropertyNumbers2.Split(",")
            For Each sProperyNumber In sTransferLease
                ' Single quotes inside a property number are doubled so the value stays one SQL
                ' string literal; 12'A becomes PropertyNumber='12''A'.
                sWhere = "PropertyNumber='" & sProperyNumber.Replace("'", "''") & "'"
                WinPumperPal.prvLoadLeaseWhere(dtLeases, sWhere)
                LogViewer.LineBlue = ""
                ' Reads LeaseName from the first row of dtLeases, so the load above must have
                ' found a row for this property number.
                LogViewer.LineBlue = "Transferring " & Util.MNStr(dtLeases.Rows(0)("LeaseName")) & "(" & sProperyNumber & ")"
                LogViewer.LineBlue = "-------------------------------"
                ' iLeaseCount is passed ByRef, so each lease added in the target raises the count
                ' for the next pass. With 7 existing leases, the first moved lease gets SortOrder
                ' 8 and the second gets 9.
                bResult = TransferLease(dtLeases, taLease2, iLeaseCount)

                ' A False result (lease already in the target, an insert error, or no source row)
                ' skips the child tables and the delete, so that lease stays whole in the source.
                If bResult Then
                    'Next select each of the file tables
                    sWhere = "PropertyNumber = '" & sProperyNumber.Replace("'", "''") & "'"
                    ' Each child table is loaded with the same property filter and handed to its
                    ' Transfer method. Those methods log row failures and carry on, so one bad row
                    ' does not stop the other tables.
                    WinPumperPal.prvLoadDailyWhere(dtDaily, sWhere)
                    TransferDaily(dtDaily, taDaily)
                    ' Lets the log window repaint between tables during a long transfer.
                    Application.DoEvents()
                    WinPumperPal.prvLoadDailyCompressorWhere(dtDailyCompressor, sWhere)
                    TransferDailyCompressor(dtDailyCompressor, taDailyCompressor)
                    WinPumperPal.prvLoadDailyPlungerWhere(dtDailyPlunger, sWhere)
                    TransferDailyPlunger(dtDailyPlunger, taDailyPlunger)
                    WinPumperPal.prvLoadDailyTicketWhere(dtDailyTicket, sWhere)
                    TransferDailyTicket(dtDailyTicket, taDailyTicket)
                    WinPumperPal.prvLoadDailyWelltestWhere(dtDailyWellTest, sWhere)
                    TransferDailyWellTest(dtDailyWellTest, taDailyWellTest)
                    WinPumperPal.prvLoadDailyStatusWhere(dtDailyStatus, sWhere)
                    TransferDailyStatus(dtDailyStatus, taDailyStatus)
                    WinPumperPal.prvLoadDailyDehydratorWhere(dtDailyDehydrator, sWhere)
                    TransferDailyDehydrator(dtDailyDehydrator, taDailyDehydrator)
                    WinPumperPal.prvLoadDailyOtherDailyWhere(dtDailyOtherDaily, sWhere)
                    TransferDailyOtherDaily(dtDailyOtherDaily, taDailyOtherDaily)
                    WinPumperPal.prvLoadDailyOtherMonthlyWhere(dtDailyOtherMonthly, sWhere)
                    TransferDailyOtherMonthly(dtDailyOtherMonthly, taDailyOtherMonthly)
                    WinPumperPal.prvLoadMonthlyWhere(dtMonthly, sWhere)
                    TransferMonthly(dtMonthly, taMonthly)

                    ' The equipment tables follow the same load-then-transfer pairing as the daily
                    ' tables above.
                    WinPumperPal.prvLoadEquipmentDataCollectedWhere(dtEquipmentDataCollected, sWhere)
                    TransferEquipmentDataCollected(dtEquipmentDataCollected, taEquipmentDataCollected)
                    WinPumperPal.prvLoadEquipmentGasMeterWhere(dtEquipmentGasMeter, sWhere)
                    TransferEquipmentGasMeter(dtEquipmentGasMeter, taEquipmentGasMeter)
                    WinPumperPal.prvLoadEquipmentOtherWhere(dtEquipmentOther, sWhere)
                    TransferEquipmentOther(dtEquipmentOther, taEquipmentOther)
                    WinPumperPal.prvLoadEquipmentTankWhere(dtEquipmentTank, sWhere)
                    TransferEquipmentTank(dtEquipmentTank, taEquipmentTank)
                    WinPumperPal.prvLoadEquipmentCompressorWhere(dtEquipmentCompressor, sWhere)
                    TransferEquipmentCompressor(dtEquipmentCompressor, taEquipmentCompressor)
                    WinPumperPal.prvLoadEquipmentPlungerWhere(dtEquipmentPlunger, sWhere)
                    TransferEquipmentPlunger(dtEquipmentPlunger, taEquipmentPlunger)
                    WinPumperPal.prvLoadEquipmentPumpingUnitWhere(dtEquipmentPumpingUnit, sWhere)
                    TransferEquipmentPumpingUnit(dtEquipmentPumpingUnit, taEquipmentPumpingUnit)
                    WinPumperPal.prvLoadEquipmentSubPumpWhere(dtEquipmentSubPump, sWhere)
                    TransferEquipmentSubPump(dtEquipmentSubPump, taEquipmentSubPump)
                    WinPumperPal.prvLoadEquipmentWellWhere(dtEquipmentWell, sWhere)
                    TransferEquipmentWell(dtEquipmentWell, taEquipmentWell)

                    ' The source lease is deleted only after every child table has been attempted.
                    ' Child-row failures are only logged, so the delete still runs when some rows
                    ' were not copied.
                    LogViewer.Line = "Deleting Lease"
                    Try
                        ' taLease is the source adapter, so this removes the lease from the open
                        ' route; a failure is shown in a message box and the loop goes on with the
                        ' next property number.
                        taLease.Delete(sProperyNumber)
                    Catch ex As Exception
                        ErrMsg(ex.Message, "")
                    End Try

                End If
                Application.DoEvents()
            Next
            LogViewer.Line = ""
            LogViewer.Line = "Transfer of leases completed"
            LogViewer.Line = ""
        Else
            ' Reached when the target file does not exist: a blank or whitespace path gets the
            ' "must be selected" message and any other path is quoted back to the user.
            If sTransferToFileSpec.Trim.Length = 0 Then
                ErrMsg("'Transfer to' route must be selected", sApp)
            Else
                ErrMsg("'" & sTransferToFileSpec & "' does not exist", sApp)
            End If
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Forwards the index of the entry whose check state is changing; any exception is shown in a
    ''' message box instead of escaping the event.
    ''' </summary>
    Private Sub lstLeases_ItemCheck(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles lstLeases.ItemCheck
        Try
            Leases_ItemCheck(e.Index)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the selected entry, not the entry being changed, to pick a branch. Selecting entry 0
    ''' unchecks entry 1 and checks every entry from 2 up. Selecting entry 1 unchecks every entry
    ''' from 2 up and unchecks entry 0. Selecting any other entry unchecks both 0 and 1. In each
    ''' case the entry at ParentIdx is left for the event itself to set.
    ''' </summary>
    Private Sub Leases_ItemCheck(ByVal ParentIdx As Integer)
        If CInt(lstLeases.SelectedIndex) = 0 Then
            lstLeases.SetItemChecked(1, False)
            ' Example with 5 entries, entry 0 selected and ParentIdx = 3: entry 1 is unchecked and
            ' entries 2 and 4 are checked, while 3 keeps the state the event gives it.
            For idx = 2 To lstLeases.ItemCount - 1
                If CInt(ParentIdx) = idx Then
                Else
                    lstLeases.SetItemChecked(idx, True)
                End If
            Next
        Else
            If CInt(lstLeases.SelectedIndex) = 1 Then

                For idx = 2 To lstLeases.ItemCount - 1
                    If CInt(ParentIdx) = idx Then
                    Else
                        lstLeases.SetItemChecked(idx, False)
                    End If
                Next
                ' Entry 0 is unchecked here unless it is the entry whose check is currently
                ' changing.
                If CInt(ParentIdx) = 0 Then
                Else
                    lstLeases.SetItemChecked(0, False)
                End If
            Else
                lstLeases.SetItemChecked(1, False)
                lstLeases.SetItemChecked(0, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Write-only way to hand the form its list rows; it must be set before the form loads, because
    ''' binding happens only in Load.
    ''' </summary>
    Public WriteOnly Property DtReportLeases() As DataTable
        Set(ByVal value As DataTable)
            m_dtReportLeases = value
        End Set
    End Property

    ''' <summary>
    ''' Closes and disposes the form without touching either database.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Inserts the source lease row into the target and returns True only when that insert
    ''' succeeds. A property number already in the target is logged in red and returns False without
    ''' writing. Only the first row of dtLease is handled, because every path through the loop body
    ''' returns. An empty dtLease skips the loop and the function returns False.
    ''' </summary>
    Public Function TransferLease(ByVal dtLease As DSWinPumperPal.LeaseDataTable, ByVal taLease2 As DSWinPumperPalTableAdapters.LeaseTableAdapter, ByRef iLeaseCount As Integer) As Boolean
        Dim dt As New DSWinPumperPal.LeaseDataTable
        Dim r As DSWinPumperPal.LeaseRow
        Dim bAdd As Boolean
        Dim sPropertyNumber As String, iCol As Integer
        Dim sLeaseName As String

        r = Nothing
        sPropertyNumber = ""
        sLeaseName = ""
        For Each rr As DSWinPumperPal.LeaseRow In dtLease.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                sLeaseName = rr.Item("LeaseName")
                ' Looks the property number up in the target; dt then holds the target's row, if
                ' any, for the exists check below.
                taLease2.FillByID(dt, sPropertyNumber)
                If dt.Rows.Count = 0 Then
                    bAdd = True
                    r = dt.NewLeaseRow
                    ' A new row is built from the target table's own schema so the
                    ' column-by-column copy below lines up by position.
                    r("PropertyNumber") = sPropertyNumber
                Else
                    LogViewer.LineRed = "Lease with Property Number '" & sPropertyNumber & "' already exists, can not add " & sLeaseName & " lease"
                    ' Repaints the form so the red log line shows before control returns to the
                    ' caller.
                    Me.Update()
                    bAdd = False
                    r = dt.Rows.Item(0)
                    Return False
                End If
                ' Copies by column index; this relies on source and target rows having the same
                ' column order, which holds because both are LeaseDataTable.
                For iCol = 0 To dt.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                If bAdd Then
                    iLeaseCount += 1
                    ' SortOrder is set after the copy so it replaces the source's value and places
                    ' the lease after those already in the target, using the count raised by the
                    ' ByRef parameter.
                    r.Item("SortOrder") = iLeaseCount
                End If
                dt.AddLeaseRow(r)
                ' The insert happens here, before the caller copies any child rows, so the lease
                ' exists in the target before its daily and equipment rows are written.
                taLease2.Update(dt)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " Daily " & sLeaseName & "(" & sPropertyNumber & ")"
                Return True
            Catch ex As Exception
                ' Any failure while reading, filling or inserting lands here; the lease is not
                ' written, and the False below stops the caller from copying children or deleting
                ' the source.
                LogViewer.LineRed = "Error adding lease : " & sLeaseName & "(" & sPropertyNumber & ")" & vbCrLf & ex.Message
            End Try
            Return False
        Next
    End Function

    ''' <summary>
    ''' Copies each Daily row into the target one row at a time, so one failing row does not block
    ''' the rest. The working table is new on every call, so rows pending from another table or
    ''' lease never reach this adapter.
    ''' </summary>
    Public Sub TransferDaily(ByVal dt As DSWinPumperPal.DailyDataTable, ByVal ta As DSWinPumperPalTableAdapters.DailyTableAdapter)
        Dim dtDaily As New DSWinPumperPal.DailyDataTable
        Dim r As DSWinPumperPal.DailyRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.DailyRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                ' Both PropertyNumber and Date must be non-null; a DBNull here raises an exception
                ' into the catch before anything is added. The error line then shows the previous
                ' row's date, or the default date on the first row.
                dtDate = rr.Item("Date")
                ' bAdd is set True before every row, so the success line always reads Added and
                ' the error line reads adding.
                bAdd = True
                r = dtDaily.NewDailyRow
                ' Column-by-column copy by index; it relies on dt and dtDaily sharing the
                ' DailyDataTable schema, so a column added to one table type is picked up
                ' automatically.
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddDailyRow(r)
                ' Update sends only rows still pending. Rows it saves are accepted and not sent
                ' again, so dtDaily can keep growing across the loop. A row whose insert fails
                ' is dropped from dtDaily so it does not go out again with the next Update.
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                ' Rolls back the one pending row that failed, leaving rows already saved and
                ' accepted untouched.
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Same per-row insert as TransferDaily, applied to DailyCompressor rows with their own
    ''' adapter.
    ''' </summary>
    Public Sub TransferDailyCompressor(ByVal dt As DSWinPumperPal.DailyCompressorDataTable, ByVal ta As DSWinPumperPalTableAdapters.DailyCompressorTableAdapter)
        Dim dtDaily As New DSWinPumperPal.DailyCompressorDataTable
        Dim r As DSWinPumperPal.DailyCompressorRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.DailyCompressorRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewDailyCompressorRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddDailyCompressorRow(r)
                ' Update runs once per row rather than once at the end, so each log line matches a
                ' single insert and a failure names its own row.
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                ' The rollback keeps the failed row from being sent again when the next row's
                ' Update runs.
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Per-row copy of DailyPlunger rows into the target; each row needs PropertyNumber and Date
    ''' values or it is logged as an error and skipped.
    ''' </summary>
    Public Sub TransferDailyPlunger(ByVal dt As DSWinPumperPal.DailyPlungerDataTable, ByVal ta As DSWinPumperPalTableAdapters.DailyPlungerTableAdapter)
        Dim dtDaily As New DSWinPumperPal.DailyPlungerDataTable
        Dim r As DSWinPumperPal.DailyPlungerRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.DailyPlungerRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewDailyPlungerRow
                ' The copy covers every column of the target schema, including any key column, so
                ' the target row keeps the source's values.
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddDailyPlungerRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Copies DailyTicket rows to the target using the same add, update and rollback cycle as the
    ''' other daily tables.
    ''' </summary>
    Public Sub TransferDailyTicket(ByVal dt As DSWinPumperPal.DailyTicketDataTable, ByVal ta As DSWinPumperPalTableAdapters.DailyTicketTableAdapter)
        Dim dtDaily As New DSWinPumperPal.DailyTicketDataTable
        Dim r As DSWinPumperPal.DailyTicketRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.DailyTicketRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewDailyTicketRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddDailyTicketRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Copies DailyWellTest rows one at a time; an empty source table leaves the loop unrun and
    ''' writes nothing to the log.
    ''' </summary>
    Public Sub TransferDailyWellTest(ByVal dt As DSWinPumperPal.DailyWellTestDataTable, ByVal ta As DSWinPumperPalTableAdapters.DailyWellTestTableAdapter)
        Dim dtDaily As New DSWinPumperPal.DailyWellTestDataTable
        Dim r As DSWinPumperPal.DailyWellTestRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.DailyWellTestRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewDailyWellTestRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddDailyWellTestRow(r)
                ' A key clash in the target, such as a row already copied for this property and
                ' date, makes Update throw; the row is then logged in red and rolled back.
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Copies DailyStatus rows to the target with one insert per row.
    ''' </summary>
    Public Sub TransferDailyStatus(ByVal dt As DSWinPumperPal.DailyStatusDataTable, ByVal ta As DSWinPumperPalTableAdapters.DailyStatusTableAdapter)
        Dim dtDaily As New DSWinPumperPal.DailyStatusDataTable
        Dim r As DSWinPumperPal.DailyStatusRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.DailyStatusRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewDailyStatusRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddDailyStatusRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies Monthly rows; like the daily tables, it reads a Date column from each row for the log
    ''' line.
    ''' </summary>
    Public Sub TransferMonthly(ByVal dt As DSWinPumperPal.MonthlyDataTable, ByVal ta As DSWinPumperPalTableAdapters.MonthlyTableAdapter)
        Dim dtDaily As New DSWinPumperPal.MonthlyDataTable
        Dim r As DSWinPumperPal.MonthlyRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.MonthlyRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewMonthlyRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddMonthlyRow(r)
                ' Only the row just added is pending at this point, because earlier rows were
                ' accepted by their own Update or removed by RejectChanges.
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies DailyDehydrator rows using the shared per-row pattern; the working table is discarded
    ''' when the call ends.
    ''' </summary>
    Public Sub TransferDailyDehydrator(ByVal dt As DSWinPumperPal.DailyDehydratorDataTable, ByVal ta As DSWinPumperPalTableAdapters.DailyDehydratorTableAdapter)
        Dim dtDaily As New DSWinPumperPal.DailyDehydratorDataTable
        Dim r As DSWinPumperPal.DailyDehydratorRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.DailyDehydratorRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewDailyDehydratorRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddDailyDehydratorRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies DailyOtherDaily rows one at a time into the target adapter passed in.
    ''' </summary>
    Public Sub TransferDailyOtherDaily(ByVal dt As DSWinPumperPal.DailyOtherDailyDataTable, ByVal ta As DSWinPumperPalTableAdapters.DailyOtherDailyTableAdapter)
        Dim dtDaily As New DSWinPumperPal.DailyOtherDailyDataTable
        Dim r As DSWinPumperPal.DailyOtherDailyRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.DailyOtherDailyRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewDailyOtherDailyRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddDailyOtherDailyRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies DailyOtherMonthly rows; the table name in each log line comes from the source table's
    ''' TableName.
    ''' </summary>
    Public Sub TransferDailyOtherMonthly(ByVal dt As DSWinPumperPal.DailyOtherMonthlyDataTable, ByVal ta As DSWinPumperPalTableAdapters.DailyOtherMonthlyTableAdapter)
        Dim dtDaily As New DSWinPumperPal.DailyOtherMonthlyDataTable
        Dim r As DSWinPumperPal.DailyOtherMonthlyRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.DailyOtherMonthlyRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewDailyOtherMonthlyRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddDailyOtherMonthlyRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies EquipmentDataCollected rows; like the other equipment tables, each row needs a Date
    ''' column for the log line.
    ''' </summary>
    Public Sub TransferEquipmentDataCollected(ByVal dt As DSWinPumperPal.EquipmentDataCollectedDataTable, ByVal ta As DSWinPumperPalTableAdapters.EquipmentDataCollectedTableAdapter)
        Dim dtDaily As New DSWinPumperPal.EquipmentDataCollectedDataTable
        Dim r As DSWinPumperPal.EquipmentDataCollectedRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.EquipmentDataCollectedRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewEquipmentDataCollectedRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddEquipmentDataCollectedRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies EquipmentGasMeter rows to the target one row per Update.
    ''' </summary>
    Public Sub TransferEquipmentGasMeter(ByVal dt As DSWinPumperPal.EquipmentGasMeterDataTable, ByVal ta As DSWinPumperPalTableAdapters.EquipmentGasMeterTableAdapter)
        Dim dtDaily As New DSWinPumperPal.EquipmentGasMeterDataTable
        Dim r As DSWinPumperPal.EquipmentGasMeterRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.EquipmentGasMeterRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewEquipmentGasMeterRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddEquipmentGasMeterRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies EquipmentOther rows with the same add, update and rollback cycle.
    ''' </summary>
    Public Sub TransferEquipmentOther(ByVal dt As DSWinPumperPal.EquipmentOtherDataTable, ByVal ta As DSWinPumperPalTableAdapters.EquipmentOtherTableAdapter)
        Dim dtDaily As New DSWinPumperPal.EquipmentOtherDataTable
        Dim r As DSWinPumperPal.EquipmentOtherRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.EquipmentOtherRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewEquipmentOtherRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddEquipmentOtherRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies EquipmentTank rows to the target; a failed row is logged in red and the loop
    ''' continues with the next row.
    ''' </summary>
    Public Sub TransferEquipmentTank(ByVal dt As DSWinPumperPal.EquipmentTankDataTable, ByVal ta As DSWinPumperPalTableAdapters.EquipmentTankTableAdapter)
        Dim dtDaily As New DSWinPumperPal.EquipmentTankDataTable
        Dim r As DSWinPumperPal.EquipmentTankRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.EquipmentTankRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewEquipmentTankRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddEquipmentTankRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies EquipmentCompressor rows with the shared per-row insert.
    ''' </summary>
    Public Sub TransferEquipmentCompressor(ByVal dt As DSWinPumperPal.EquipmentCompressorDataTable, ByVal ta As DSWinPumperPalTableAdapters.EquipmentCompressorTableAdapter)
        Dim dtDaily As New DSWinPumperPal.EquipmentCompressorDataTable
        Dim r As DSWinPumperPal.EquipmentCompressorRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.EquipmentCompressorRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewEquipmentCompressorRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddEquipmentCompressorRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies EquipmentPlunger rows to the target, one insert per row.
    ''' </summary>
    Public Sub TransferEquipmentPlunger(ByVal dt As DSWinPumperPal.EquipmentPlungerDataTable, ByVal ta As DSWinPumperPalTableAdapters.EquipmentPlungerTableAdapter)
        Dim dtDaily As New DSWinPumperPal.EquipmentPlungerDataTable
        Dim r As DSWinPumperPal.EquipmentPlungerRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.EquipmentPlungerRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewEquipmentPlungerRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddEquipmentPlungerRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies EquipmentPumpingUnit rows using the same pattern as the other equipment tables.
    ''' </summary>
    Public Sub TransferEquipmentPumpingUnit(ByVal dt As DSWinPumperPal.EquipmentPumpingUnitDataTable, ByVal ta As DSWinPumperPalTableAdapters.EquipmentPumpingUnitTableAdapter)
        Dim dtDaily As New DSWinPumperPal.EquipmentPumpingUnitDataTable
        Dim r As DSWinPumperPal.EquipmentPumpingUnitRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.EquipmentPumpingUnitRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewEquipmentPumpingUnitRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddEquipmentPumpingUnitRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies EquipmentSubPump rows; column values are copied by position from the source row.
    ''' </summary>
    Public Sub TransferEquipmentSubPump(ByVal dt As DSWinPumperPal.EquipmentSubPumpDataTable, ByVal ta As DSWinPumperPalTableAdapters.EquipmentSubPumpTableAdapter)
        Dim dtDaily As New DSWinPumperPal.EquipmentSubPumpDataTable
        Dim r As DSWinPumperPal.EquipmentSubPumpRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.EquipmentSubPumpRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewEquipmentSubPumpRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddEquipmentSubPumpRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies EquipmentWell rows; it is the last table the OK handler transfers before deleting the
    ''' lease.
    ''' </summary>
    Public Sub TransferEquipmentWell(ByVal dt As DSWinPumperPal.EquipmentWellDataTable, ByVal ta As DSWinPumperPalTableAdapters.EquipmentWellTableAdapter)
        Dim dtDaily As New DSWinPumperPal.EquipmentWellDataTable
        Dim r As DSWinPumperPal.EquipmentWellRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.EquipmentWellRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewEquipmentWellRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddEquipmentWellRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                dtDaily.RejectChanges()
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies Company rows in the same per-row way, reading PropertyNumber and Date from each row.
    ''' Its catch does not call RejectChanges, so a row whose insert fails stays pending in dtDaily
    ''' and is sent again by the next row's Update.
    ''' </summary>
    Public Sub TransferCompany(ByVal dt As DSWinPumperPal.CompanyDataTable, ByVal ta As DSWinPumperPalTableAdapters.CompanyTableAdapter)
        Dim dtDaily As New DSWinPumperPal.CompanyDataTable
        Dim r As DSWinPumperPal.CompanyRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.CompanyRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewCompanyRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddCompanyRow(r)
                ' With a failed row still pending, this Update tries that row again along with the
                ' new one, and the new row's error line can come from the old row.
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies Contact rows per row, with the same catch that logs without rolling back the failed
    ''' row.
    ''' </summary>
    Public Sub TransferContact(ByVal dt As DSWinPumperPal.ContactDataTable, ByVal ta As DSWinPumperPalTableAdapters.ContactTableAdapter)
        Dim dtDaily As New DSWinPumperPal.ContactDataTable
        Dim r As DSWinPumperPal.ContactRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.ContactRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewContactRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddContactRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies Lookup rows per row; each row must have PropertyNumber and Date values, or it is
    ''' logged as an error without being copied.
    ''' </summary>
    Public Sub TransferLookup(ByVal dt As DSWinPumperPal.LookupDataTable, ByVal ta As DSWinPumperPalTableAdapters.LookupTableAdapter)
        Dim dtDaily As New DSWinPumperPal.LookupDataTable
        Dim r As DSWinPumperPal.LookupRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.LookupRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewLookupRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddLookupRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies Pumper rows per row, logging each insert; a failed insert stays pending in the
    ''' working table because the catch only logs.
    ''' </summary>
    Public Sub TransferPumper(ByVal dt As DSWinPumperPal.PumperDataTable, ByVal ta As DSWinPumperPalTableAdapters.PumperTableAdapter)
        Dim dtDaily As New DSWinPumperPal.PumperDataTable
        Dim r As DSWinPumperPal.PumperRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.PumperRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewPumperRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddPumperRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Copies Settings rows per row with the same read, copy, update and log sequence; a row that
    ''' fails to insert is logged and left pending in the working table.
    ''' </summary>
    Public Sub TransferSettings(ByVal dt As DSWinPumperPal.SettingsDataTable, ByVal ta As DSWinPumperPalTableAdapters.SettingsTableAdapter)
        Dim dtDaily As New DSWinPumperPal.SettingsDataTable
        Dim r As DSWinPumperPal.SettingsRow = Nothing
        Dim sPropertyNumber As String, iCol As Integer, dtDate As Date
        Dim sTable As String = dt.TableName
        Dim bAdd As Boolean
        sPropertyNumber = ""
        For Each rr As DSWinPumperPal.SettingsRow In dt.Rows
            Try
                sPropertyNumber = rr.Item("PropertyNumber")
                dtDate = rr.Item("Date")
                bAdd = True
                r = dtDaily.NewSettingsRow
                For iCol = 0 To dtDaily.Columns.Count - 1
                    r.Item(iCol) = rr.Item(iCol)
                Next
                dtDaily.AddSettingsRow(r)
                ta.Update(dtDaily)
                LogViewer.Line = IIf(bAdd, "Added", "Updated") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
            Catch ex As Exception
                LogViewer.LineRed = "Error" & IIf(bAdd, "adding", "updating") & " " & sTable & " on Property Number '" & sPropertyNumber & "' on " & Sd2(dtDate)
                LogViewer.LineRed = ex.Message
            End Try
        Next
    End Sub

End Class
