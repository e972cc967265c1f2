' Builds the DataSet behind the lease reports and writes it, with its schema, to an XML file.
' prvCreateReport first turns the user's lease choice or grouping into a quoted PropertyNumber
' list. Depending on the report code, it then fills missing days with "No Data" daily rows, saves
' them, reruns the per-day calculation and reloads the daily rows. For the gauge report (code G)
' it also rolls daily rows up into one monthly row per lease. For S, M and G it links the tables
' with relations and adds expression columns that copy lease values onto daily and monthly rows.
' Shared fields such as sWhereClause, dtmDate1 and sTemp carry values between steps, so the order
' of the loads matters, and the file name goes back to the caller through sXmlFileName.
Imports WinPumperPal.modMain
Imports WinPumperPal_DataAccessPkg
Imports DevExpress.Utils
Imports DevExpress

Partial Public Class WinPumperPal
    Inherits Form

#Region "Create Report"

    ''' <summary>
    ''' Returns False in four cases: no lease is selected, the begin date is after the end date, a C
    ''' or D report finds no lease with that equipment, or an exception is caught (ErrMsg shows it,
    ''' and the result has not been set True yet). sReportBy picks how leases are chosen,
    ''' sReportByList is the value matched for grouped choices, and sReportCode picks which tables
    ''' are loaded. dsPumperPal is replaced with a new DataSet before anything else runs, so the
    ''' caller's earlier DataSet is not reused.
    ''' </summary>
    Public Function prvCreateReport(dtmBegDate As DateTime, dtmEndDate As DateTime, ByRef sTitle As String, ByRef sXmlFileName As String, ByRef dsPumperPal As DataSet, ByRef sRouteName As String, sReportCode As String, sReportBy As String, sReportByList As String) As Boolean

        Dim dr As DataRow
        Dim drDaily As DSWinPumperPal.DailyRow
        Dim drEDC As DSWinPumperPal.EquipmentDataCollectedRow
        Dim drEGM As DSWinPumperPal.EquipmentGasMeterRow
        Dim drLease As DSWinPumperPal.LeaseRow
        Dim drv As DataRowView
        Dim dtDaily As DSWinPumperPal.DailyDataTable
        Dim dtEDC As DSWinPumperPal.EquipmentDataCollectedDataTable
        Dim dtEDCSingle As DSWinPumperPal.EquipmentDataCollectedDataTable
        Dim dtEGM As DSWinPumperPal.EquipmentGasMeterDataTable
        Dim dtmBegDateOfMonth As DateTime
        Dim dtmBegDateOfNextMonth As DateTime
        Dim dtmEndDateOfMonth As DateTime
        Dim dtmEndDateOfNextMonth As DateTime
        Dim dtmMostRecentCompEquipDate As DateTime
        Dim dtMonthly As DSWinPumperPal.MonthlyDataTable
        Dim dtMostRecentCompEquipDate As DataTable
        Dim dtTank As DSWinPumperPal.EquipmentTankDataTable
        Dim dtTankSingle As DSWinPumperPal.EquipmentTankDataTable
        Dim dvDaily As DataView
        Dim dvLease As DataView
        Dim i As Integer = 0
        Dim oKey() As Object
        Dim p As Integer
        Dim sError As Object
        Dim sPropertyNumber As String
        Dim sPropertyList As String = ""
        ' Two slots, PropertyNumber and Date, match the two-column sort that dvDaily.Find is
        ' searched by in the gap-filling loop.
        ReDim oKey(1)
        dsPumperPal = New DataSet
        Dim sPropertyNumber2 As String
        Dim sWhereClauseMonthly As String = ""
        Dim sLeaseWhereClause As String = ""
        sPropertyNumber = ""
        dtEDC = New DSWinPumperPal.EquipmentDataCollectedDataTable
        dtEDCSingle = New DSWinPumperPal.EquipmentDataCollectedDataTable
        dtMonthly = New DSWinPumperPal.MonthlyDataTable
        dtEGM = New DSWinPumperPal.EquipmentGasMeterDataTable
        dtTank = New DSWinPumperPal.EquipmentTankDataTable
        drEDC = Nothing
        drEGM = Nothing
        dtTankSingle = Nothing
        sPropertyNumber2 = ""
        dtDaily = New DSWinPumperPal.DailyDataTable
        dtMostRecentCompEquipDate = New DataTable
        p = 0
        dr = Nothing
        ' DataSetName becomes the root element name when the DataSet is written as XML at the end.
        dsPumperPal.DataSetName = "dsPumperPal"
        Dim drCompany As DSWinPumperPal.CompanyRow
        Dim dtLease As DSWinPumperPal.LeaseDataTable
        Dim dtLease2 As DSWinPumperPal.Lease2DataTable
        Dim iPumper As Integer
        Dim iPumperNo As Integer
        Dim sList As String
        Dim checkedItems2 As DevExpress.XtraEditors.BaseCheckedListBoxControl.CheckedItemCollection
        Dim dt As DataTable
        Dim sqldbce As SqlDBCE
        Dim sSQL As String
        Dim obj As Object
        Dim bOpenedFlow As Boolean
        Dim bClosedFlow As Boolean
        Dim bBothFlows As Boolean

        ' Every failure inside this block, including one rethrown from the grouped-lease query,
        ' ends in the Catch at the bottom, which shows the error and leaves the result False.
        Try
            'get list of property numbers to report on
            Select Case sReportBy

                ' Lease and Saved Group take the leases ticked in m_lstReportLeases; sReportByList
                ' is not read for these two choices.
                Case "Lease", "Saved Group"
                    checkedItems2 = Me.m_lstReportLeases.CheckedItems

                    sPropertyNumber = ""

                    ' Builds a quoted list for SQL IN and a plain list. For example, O'Neil and A1
                    ' give 'O''Neil','A1' and O'Neil,A1. Empty items and the "(All)" and "(None)"
                    ' rows (PropertyNumber '0') are skipped.
                    For i = 0 To checkedItems2.Count - 1
                        If checkedItems2.Item(i) <> "" And checkedItems2.Item(i) <> "0" Then
                            If sPropertyNumber = "" Then
                                sPropertyNumber = "'" & Replace(checkedItems2.Item(i).ToString, "'", "''") & "'"
                                sPropertyList = checkedItems2.Item(i).ToString
                            Else
                                sPropertyNumber = sPropertyNumber & ",'" & Replace(checkedItems2.Item(i).ToString, "'", "''") & "'"
                                sPropertyList = sPropertyList & "," & checkedItems2.Item(i).ToString
                            End If
                        End If
                    Next i

                ' Operator, Group and Group 2 pick every lease whose column of that name equals
                ' sReportByList. Leases with status INA, TA, PA or SD are left out, and leases
                ' with no status are kept.
                Case "Operator", "Group", "Group 2"

                    ' An exception here is passed on to the outer handler, which shows it and
                    ' stops the report.
                    Try
                        sqldbce = New SqlDBCE(sConnString)

                        sqldbce.OpenConnection()
                        Dim sReportByItem2 As String = ""

                        ' The Group 2 choice is stored in a column named Group2, so the display
                        ' name is mapped before it goes into the bracketed column name.
                        If sReportBy = "Group 2" Then
                            sReportByItem2 = "Group2"
                        Else
                            sReportByItem2 = sReportBy
                        End If

                        ' Only the value is quoted, with its apostrophes doubled; the column name
                        ' can only be one of the three fixed cases above. Rows come back ordered
                        ' by LeaseName, so both lists follow lease name order.
                        sSQL = "SELECT * FROM Lease WHERE [" & sReportByItem2 & "]='" & Replace(sReportByList, "'", "''") & "' AND ((Status NOT IN ('INA','TA','PA','SD')) OR (Status IS NULL)) ORDER BY LeaseName"
                        dt = sqldbce.ExecuteDt(sSQL)

                        sList = ""

                        ' Each PropertyNumber is added in two forms: quoted with doubled
                        ' apostrophes into sPropertyNumber for SQL IN clauses, and as is into
                        ' sPropertyList. A query that returns no rows leaves both empty, and the
                        ' check after the Select reports that.
                        For Each obj In dt.Rows
                            sPropertyNumber2 = Util.MNStr(obj("PropertyNumber"))

                            If sPropertyNumber = "" Then
                                sPropertyNumber = "'" & Replace(sPropertyNumber2, "'", "''") & "'"
                                sPropertyList = sPropertyNumber2
                            Else
                                sPropertyNumber = sPropertyNumber & ",'" & Replace(sPropertyNumber2, "'", "''") & "'"
                                sPropertyList = sPropertyList & "," & sPropertyNumber2
                            End If

                        Next

                    Catch ex As Exception
                        Throw
                    Finally
                        ' The connection is closed whether the query worked or not. The Nothing
                        ' check covers a failure in the SqlDBCE constructor, before sqldbce is
                        ' set.
                        If Not sqldbce Is Nothing Then sqldbce.CloseConnection()
                    End Try

            End Select

            ' Several cases reach here with an empty list and stop the report with a message: any
            ' other sReportBy value, a tick list holding only empty or "0" items, or a group with
            ' no active leases.
            If sPropertyNumber = "" Then
                Call InfoMsg("Must select a lease", sApp)
                prvCreateReport = False
                Exit Function
            End If

            'make sure dates make sense
            If dtmBegDate > dtmEndDate Then
                ' Equal dates are allowed and give a one-day report.
                Call InfoMsg("Begin Date should be less than or equal to End Date", sApp)
                prvCreateReport = False
                Exit Function
            End If

            ' Fresh typed tables are created here. The lease table is filled just below; Lease2 is
            ' filled only on the daily pipeline path.
            dtLease = New DSWinPumperPal.LeaseDataTable
            dtLease2 = New DSWinPumperPal.Lease2DataTable

            'load datatables
            sLeaseWhereClause = "PropertyNumber IN (" & sPropertyNumber & ")"
            ' dtLease starts with every chosen lease. The C and D reports narrow it again after
            ' their equipment check further down.
            Call prvLoadLeaseWhere(dtLease, sLeaseWhereClause)

            ' C and D reports add two flags that start unset. They are switched on per lease from
            ' that lease's equipment row, and later they decide which leases stay in the report.
            If sReportCode = "C" Or sReportCode = "D" Then
                Call DataTableAddColumn(dtLease, "EquipDatCompressor", DataType.Boolean, True)
                Call DataTableAddColumn(dtLease, "EquipDatDehydrator", DataType.Boolean, True)
            End If

            ' The gauge report adds twelve tank description and purchaser number pairs plus gas
            ' meter fields to each lease row. The per-lease loop below hands dtLease to
            ' prvAddTankAndGasMeterInfoToLease for these columns.
            If sReportCode = "G" Then
                Call DataTableAddColumn(dtLease, "NoTanks", DataType.Int32, True)
                Call DataTableAddColumn(dtLease, "Tk1Desc", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk1PurchNo", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk2Desc", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk2PurchNo", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk3Desc", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk3PurchNo", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk4Desc", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk4PurchNo", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk5Desc", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk5PurchNo", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk6Desc", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk6PurchNo", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk7Desc", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk7PurchNo", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk8Desc", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk8PurchNo", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk9Desc", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk9PurchNo", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk10Desc", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk10PurchNo", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk11Desc", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk11PurchNo", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk12Desc", DataType.String, True)
                Call DataTableAddColumn(dtLease, "Tk12PurchNo", DataType.String, True)
                Call DataTableAddColumn(dtLease, "GasMeterType", DataType.String, True)
                Call DataTableAddColumn(dtLease, "GasMeterTubeDia", DataType.Single, True)
                Call DataTableAddColumn(dtLease, "GasMeterPlateSize", DataType.Single, True)

                ' With bUseOperatorForCompany, each lease gets its own reporting window from
                ' GaugeSheetStartDay. The overall begin and end dates are then widened to cover
                ' every window in use.
                If bUseOperatorForCompany Then
                    Call DataTableAddColumn(dtLease, "BegDate", DataType.DateTime, True)
                    Call DataTableAddColumn(dtLease, "EndDate", DataType.DateTime, True)

                    ' Only the month of the begin date is used here. The end date passed in is
                    ' kept only if no lease sets a flow below.
                    Dim dtmFirstDay As DateTime = GetBeginOfMonth(dtmBegDate)
                    Dim dtmLastDay As DateTime = GetEndOfMonth(dtmBegDate)

                    dtmBegDateOfMonth = dtmFirstDay
                    dtmEndDateOfMonth = dtmLastDay

                    ' Both next-month bounds are one day after the month bounds, so the shifted
                    ' window starts on day 2 and ends on day 1 of the following month. For a
                    ' 30-day month that is day 2 through the 1st of the next month, still 30 days.
                    dtmBegDateOfNextMonth = DateAdd(DateInterval.Day, 1, dtmFirstDay)
                    dtmEndDateOfNextMonth = DateAdd(DateInterval.Day, 1, dtmLastDay)

                    For Each drLease In dtLease.Rows
                        ' Start day 0 or 1 uses the calendar month and start day 2 the shifted
                        ' window. Any other value sets neither BegDate nor EndDate and raises
                        ' neither flag.
                        Select Case MNInt(drLease("GaugeSheetStartDay"))
                            Case 0, 1
                                drLease("BegDate") = dtmBegDateOfMonth
                                drLease("EndDate") = dtmEndDateOfMonth
                                bOpenedFlow = True
                            Case 2
                                drLease("BegDate") = dtmBegDateOfNextMonth
                                drLease("EndDate") = dtmEndDateOfNextMonth
                                bClosedFlow = True
                        End Select
                    Next

                    ' When leases of both kinds are present, the range runs from day 1 to day 1 of
                    ' the next month, covering both windows. bBothFlows then tells later loops to
                    ' use each lease's own BegDate and EndDate. With only one kind, the range is
                    ' that window; with neither, the dates passed in stay as they were.
                    If bOpenedFlow And bClosedFlow Then

                        dtmBegDate = dtmBegDateOfMonth
                        dtmEndDate = dtmEndDateOfNextMonth

                        bBothFlows = True
                    Else
                        If bOpenedFlow Then
                            dtmBegDate = dtmBegDateOfMonth
                            dtmEndDate = dtmEndDateOfMonth
                        End If

                        If bClosedFlow Then
                            dtmBegDate = dtmBegDateOfNextMonth
                            dtmEndDate = dtmEndDateOfNextMonth
                        End If
                    End If
                End If

            End If

            'First lets load our daily information
            Select Case sReportCode

                Case "T2"
                    ' T2 only needs the date and lease filter. sWhereClause is a shared field
                    ' rather than a local, so this value is what the T2 block further down reads.
                    sWhereClause = "([Date] BETWEEN " & Sd2(dtmBegDate) & " AND " & Sd2(dtmEndDate) & ") AND PropertyNumber IN (" & sPropertyNumber & ")"

                ' S, M, G, C and D share the daily pipeline: fill gaps with No Data rows, save,
                ' recalculate each day, save again and reload.
                Case "S", "M", "G", "C", "D"
                    Dim dtmBegDateOfLease As DateTime
                    Dim dtmEndDateOfLease As DateTime
                    Dim iIndex As Integer
                    Dim sLeasePropertyNumber As String
                    Dim sqldbceLease As SqlDBCE

                    ' Lease2 is loaded with no lease filter; for S, M and G it is later linked by
                    ' each lease's CentralLease.
                    Call prvLoadLease2(dtLease2)

                    ' The daily filter uses [Date] and the monthly filter uses [Month]. Both are
                    ' bounded by the range, which may have been widened above.
                    sWhereClause = "([Date] BETWEEN " & Sd2(dtmBegDate) & " AND " & Sd2(dtmEndDate) & ") AND PropertyNumber IN (" & sPropertyNumber & ")"
                    sWhereClauseMonthly = "([Month] BETWEEN " & Sd2(dtmBegDate) & " AND " & Sd2(dtmEndDate) & ") AND PropertyNumber IN (" & sPropertyNumber & ")"
                    Call prvLoadDailyWhere(dtDaily, sWhereClause)
                    dvDaily = New DataView(dtDaily)
                    ' The two-column sort is what lets dvDaily.Find(oKey) look up a row by
                    ' PropertyNumber and date in the gap-filling loop.
                    dvDaily.Sort = "PropertyNumber, [Date]"

                    ' Without both windows, every lease shares the overall range. With both, the
                    ' values are replaced per lease inside the loop; bBothFlows is only ever set
                    ' on the gauge path.
                    dtmBegDateOfLease = dtmBegDate
                    dtmEndDateOfLease = dtmEndDate

                    For Each drLease In dtLease.Rows
                        sLeasePropertyNumber = drLease("PropertyNumber")
                        Debug.Print(sLeasePropertyNumber.ToString)

                        If bUseOperatorForCompany And sReportCode = "G" And bBothFlows Then
                            dtmBegDateOfLease = drLease("BegDate")
                            dtmEndDateOfLease = drLease("EndDate")
                        End If

                        'Get equipment info...
                        dtmDate1 = dtmBegDateOfLease

                        ' dtmDate1 is a shared field used as the day cursor. oKey(0) stays fixed
                        ' for the lease while oKey(1) changes each day.
                        oKey(0) = sLeasePropertyNumber

                        iIndex = 0

                        ' For G, prvGetEquipment is asked about the lease as of its end date, and
                        ' drEGM and dtTankSingle are then passed on for the lease's tank and gas
                        ' meter columns.
                        If sReportCode = "G" Then
                            Call prvGetEquipment(sLeasePropertyNumber, dtmEndDateOfLease, dtmMostRecentCompEquipDate, drEDC, drEGM, dtTankSingle)

                            Call prvAddTankAndGasMeterInfoToLease(dtLease, sLeasePropertyNumber, drEGM, dtTankSingle)

                            ' ImportRow copies the row into dtEDCSingle, which later becomes the
                            ' EquipmentDataCollected2 table linked to each lease.
                            If Not drEDC Is Nothing Then dtEDCSingle.ImportRow(drEDC)
                        Else
                            ' For codes other than G, only the data-collected row is fetched, as
                            ' of the lease's last day.
                            drEDC = prvGetEquipmentDataCollectedRowByLease(sLeasePropertyNumber, dtmEndDateOfLease)

                            If Not drEDC Is Nothing Then
                                ' A flag is only ever set to True here, never cleared, so a lease
                                ' without the item on its equipment row keeps the flag unset.
                                If sReportCode = "C" Or sReportCode = "D" Then
                                    If MNBln(drEDC("EquipDatCompressor")) Then
                                        drLease("EquipDatCompressor") = True
                                    End If

                                    If MNBln(drEDC("EquipDatDehydrator")) Then
                                        drLease("EquipDatDehydrator") = True
                                    End If

                                End If

                                dtEDCSingle.ImportRow(drEDC)
                            End If
                        End If


                        'insert "no data" records

                        If sReportCode = "C" Then
                            ' C and D skip the gap filling for leases without the matching
                            ' equipment by jumping to the label just before Next.
                            If Not MNBln(drLease("EquipDatCompressor")) Then
                                GoTo NextLease
                            End If
                        End If

                        If sReportCode = "D" Then
                            If Not MNBln(drLease("EquipDatDehydrator")) Then
                                GoTo NextLease
                            End If
                        End If

                        ' Walks every day of the lease's window, end day included. A day with no
                        ' daily row gets one with status N and the No Data comment, so later steps
                        ' find a row for every day. Days that already have a row are left alone.
                        Do While dtmDate1 <= dtmEndDateOfLease
                            oKey(1) = dtmDate1

                            i = dvDaily.Find(oKey)

                            If i = -1 Then
                                ' AddNew on the view puts the row into dtDaily once EndEdit runs,
                                ' and the sorted view shows it, so later Find calls see it.
                                drv = dvDaily.AddNew
                                drv("PropertyNumber") = sLeasePropertyNumber
                                drv("Date") = dtmDate1
                                drv("Comments") = "No Data|"
                                drv("ProcessingStatus") = "N"
                                drv("ProcessingMessage") = "No Data"
                                drv.EndEdit()
                            Else
                            End If

                            dtmDate1 = DateAdd(DateInterval.Day, 1, dtmDate1)
                        Loop

NextLease:
                    Next

                    ' Saving here stores the No Data rows, so the reload below includes them.
                    Call prvSaveDaily(dtDaily)

                    ' For C and D, the lease list is rebuilt from the leases whose flag was set.
                    ' Both where clauses and dtLease are narrowed to that list, so the rest of the
                    ' report covers only leases with the equipment.
                    If sReportCode = "C" Or sReportCode = "D" Then
                        'update leases based on most recent edc
                        sqldbceLease = New SqlDBCE(sConnString)

                        If sReportCode = "C" Then
                            sTemp = "EquipDatCompressor"
                        ElseIf sReportCode = "D" Then
                            sTemp = "EquipDatDehydrator"
                        End If

                        ' sTemp, a shared field, holds the flag column name for the row filter,
                        ' for example EquipDatCompressor=True.
                        dvLease = New DataView(dtLease, sTemp & "=True", "", DataViewRowState.CurrentRows)

                        sPropertyNumber = ""
                        sPropertyList = ""

                        ' Walking the filtered view keeps only the leases whose flag is True, and
                        ' it rebuilds both lists from scratch.
                        For Each drv In dvLease
                            sPropertyNumber2 = MNStr(drv("PropertyNumber"))

                            If sPropertyNumber = "" Then
                                sPropertyNumber = "'" & Replace(sPropertyNumber2, "'", "''") & "'"
                                sPropertyList = sPropertyNumber2
                            Else
                                sPropertyNumber = sPropertyNumber & ",'" & Replace(sPropertyNumber2, "'", "''") & "'"
                                sPropertyList = sPropertyList & "," & sPropertyNumber2
                            End If
                        Next

                        sWhereClause = "([Date] BETWEEN " & Sd2(dtmBegDate) & " AND " & Sd2(dtmEndDate) & ") AND PropertyNumber IN (" & sPropertyNumber & ")"
                        sWhereClauseMonthly = "([Month] BETWEEN " & Sd2(dtmBegDate) & " AND " & Sd2(dtmEndDate) & ") AND PropertyNumber IN (" & sPropertyNumber & ")"

                        ' When no lease has the equipment, the result is set False and Exit Try
                        ' leaves the block. The rest of the report, including writing the XML
                        ' file, is skipped.
                        If sPropertyNumber = "" Then
                            If sReportCode = "C" Then
                                sTemp = "compressor"
                            ElseIf sReportCode = "D" Then
                                sTemp = "dehydrator"
                            End If

                            Call InfoMsg("There are no leases with a " & sTemp, sApp)
                            prvCreateReport = False
                            Exit Try

                        Else
                            sLeaseWhereClause = "PropertyNumber IN (" & sPropertyNumber & ")"
                            Call prvLoadLeaseWhere(dtLease, sLeaseWhereClause)
                        End If

                    End If

                    ' Reloading after the save brings back the stored rows, including the new No
                    ' Data rows, using a filter that may just have been narrowed.
                    Call prvLoadDailyWhere(dtDaily, sWhereClause)

                    dvDaily = New DataView(dtDaily, "", "", DataViewRowState.CurrentRows)
                    dvDaily.Sort = "PropertyNumber, [Date]"

                    ' Each stored day is passed to prvCalcAndValidate by lease and date, in
                    ' lease-then-date order. A failure on one day is shown with the lease name and
                    ' date, and the loop goes on with the next day.
                    For Each drvDaily As DataRowView In dvDaily
                        ' dtmDate3 is a shared field holding the day being calculated; the error
                        ' message also reads it.
                        dtmDate3 = drvDaily("Date")
                        sPropertyNumber2 = drvDaily("PropertyNumber")

                        Try
                            If MNStr(drvDaily("ProcessingStatus")) = "N" Then
                                Debug.Print("")
                            End If

                            Call prvCalcAndValidate(sMsg, True, sPropertyNumber2, dtmDate3, False)

                        Catch ex As Exception
                            sError = prvGetLeaseName(dtLease, sPropertyNumber2)

                            Call ErrMsg("An Error occurred calculating production on the " & sError & "(" & sPropertyNumber2 & ") on " & dtmDate3.ToString("MM/dd/yy"), ex, sApp)
                        End Try

                    Next

                    ' The calculated rows are saved and then reloaded, so the report and the
                    ' monthly roll-up read the stored results.
                    Call prvSaveDaily(dtDaily)

                    Call prvLoadDailyWhere(dtDaily, sWhereClause)

                    ' With both windows in use, each lease has one extra day in the range: a
                    ' calendar-month lease has a row for day 1 of the next month, and a shifted
                    ' lease has a row for day 1 of the month. That day is deleted for each lease,
                    ' and AcceptChanges then removes the deleted rows from dtDaily. No save
                    ' follows, so only the in-memory rows are dropped.
                    If bUseOperatorForCompany And bBothFlows Then 'remove non complete month daily records
                        For Each drLease In dtLease.Rows
                            sLeasePropertyNumber = drLease("PropertyNumber")
                            Debug.Print(sLeasePropertyNumber.ToString)
                            dtmBegDateOfLease = drLease("BegDate")

                            ' A begin date on day 1 marks a calendar-month lease; any other begin
                            ' day marks a shifted lease.
                            If dtmBegDateOfLease.Day = 1 Then
                                drDaily = dtDaily.FindByPropertyNumber_Date(sLeasePropertyNumber, dtmEndDateOfNextMonth)

                                If Not drDaily Is Nothing Then drDaily.Delete()
                            Else
                                drDaily = dtDaily.FindByPropertyNumber_Date(sLeasePropertyNumber, dtmBegDateOfMonth)

                                If Not drDaily Is Nothing Then drDaily.Delete()
                            End If
                        Next

                        dtDaily.AcceptChanges()
                    End If

                    'then do our monthly information
                    If sReportCode = "G" Then  'load monthly in prod 2 to display header values
                        ' Gauge report only. One Monthly row is built per lease from its daily
                        ' rows and added next to the rows prvLoadMonthlyWhere loads for the range.
                        Dim dOilProduction As Double
                        Dim dGasProduction As Double
                        Dim dWaterProduction As Double
                        Dim dHoursProduced As Double
                        Dim dBegOilStock As Double
                        Dim dEndOilStock As Double
                        Dim dOilSales As Double
                        Dim dWaterDisposition As Double
                        Dim dWaterDrawoff As Double
                        Dim dOilAdjustment As Double
                        Dim dOilTransferOn As Double
                        Dim dWaterTransferOn As Double
                        Dim dTotalStock As Double
                        Dim dTreatWithLeaseOil As Double
                        Dim dtmMonth As DateTime
                        Dim iDaysInMonth As Integer
                        Dim oDateKey As Object
                        Dim bValidEquipmentHistory As Boolean
                        Dim bQuestionable As Boolean
                        Dim bBegOilStockExists As Boolean
                        Dim bEndOilStockExists As Boolean
                        Dim bOkDone As Boolean
                        Dim sMonthlyComment As String
                        Dim sProcessingStatus As String
                        Dim sProductionComment As String
                        Dim sGaugeNotes As String
                        Dim sDay As String
                        Dim sDescription As String
                        Dim sDescription2 As String
                        Dim sFullDesc As String

                        ' dtMonthly is filled with the stored monthly rows for the leases in the
                        ' range first. The computed status, message and average columns are added
                        ' so the built rows can carry them.
                        Call prvLoadMonthlyWhere(dtMonthly, sWhereClauseMonthly)

                        Call DataTableAddColumn(dtMonthly, "ProcessingStatus", DataType.String, True)
                        Call DataTableAddColumn(dtMonthly, "ProcessingMessage", DataType.String, True)
                        Call DataTableAddColumn(dtMonthly, "AvgGasProduction", DataType.Single, True)
                        Call DataTableAddColumn(dtMonthly, "AvgOilProduction", DataType.Single, True)
                        Call DataTableAddColumn(dtMonthly, "AvgWaterProduction", DataType.Single, True)

                        ' dtmMonth and iDaysInMonth are taken once, from the value
                        ' dtmBegDateOfLease holds after the earlier loops, and serve every lease.
                        dtmMonth = GetBeginOfMonth(dtmBegDateOfLease)
                        sMonthlyComment = ""
                        sProcessingStatus = ""
                        iDaysInMonth = GetDaysInMonth(dtmBegDateOfLease)
                        Dim dtDailyOtherMonthly As New DSWinPumperPal.DailyOtherMonthlyDataTable
                        Dim drMonthly As DataRow = Nothing
                        Dim sMissingDays As String = ""
                        Dim sErrorDays As String = ""

                        For Each drLease In dtLease.Rows
                            sLeasePropertyNumber = drLease("PropertyNumber")

                            ' With both windows in use, each lease is summed over its own BegDate
                            ' to EndDate.
                            If bUseOperatorForCompany And bBothFlows Then
                                dtmBegDateOfLease = drLease("BegDate")
                                dtmEndDateOfLease = drLease("EndDate")
                            End If

                            ' Every flag and note is reset per lease, so nothing carries over from
                            ' the previous lease.
                            bValidEquipmentHistory = False
                            sProcessingStatus = ""
                            sMonthlyComment = ""
                            sMissingDays = ""
                            sErrorDays = ""
                            bQuestionable = False
                            bBegOilStockExists = False
                            bEndOilStockExists = False

                            ' The per-lease view is sorted by Date alone, so Find takes a single
                            ' date key.
                            dvDaily = New DataView(dtDaily, "PropertyNumber='" & Replace(sLeasePropertyNumber, "'", "''") & "'", "[Date]", DataViewRowState.CurrentRows)

                            'get monthly data from DAILY

                            dtmDate1 = dtmBegDateOfLease

                            dGasProduction = 0
                            dOilProduction = 0
                            dWaterProduction = 0
                            dHoursProduced = 0
                            dBegOilStock = 0
                            dEndOilStock = 0
                            dOilSales = 0
                            dWaterDisposition = 0
                            dWaterDrawoff = 0
                            dOilAdjustment = 0
                            dOilTransferOn = 0
                            dWaterTransferOn = 0
                            Dim iBegWaterStock As Object = 0
                            Dim iEndWaterStock As Object = 0
                            bBegOilStockExists = False
                            bEndOilStockExists = False
                            bOkDone = False
                            dTotalStock = 0
                            sProductionComment = ""
                            sGaugeNotes = ""
                            dTreatWithLeaseOil = 0
                            Dim dGas1 As Double = 0
                            Dim dGas2 As Double = 0
                            Dim dGas3 As Double = 0
                            Dim dGasInjection As Double = 0
                            Dim dGasFlare As Double = 0
                            Dim dFuelGas As Double = 0
                            Dim dWaterInjection As Double = 0
                            Dim dWaterSupply As Double = 0

                            ' Beginning stock comes from the day before the window. If
                            ' prvGetTankStock returns False, the month is marked questionable and
                            ' noted as needing beginning stock; the zero-stock check below can
                            ' undo that note.
                            bResult = prvGetTankStock(sLeasePropertyNumber, DateAdd(DateInterval.Day, -1, dtmBegDateOfLease), dBegOilStock, iBegWaterStock)

                            If bResult Then
                                bBegOilStockExists = True
                            Else
                                bQuestionable = True
                                sMonthlyComment = sMonthlyComment & "beg stock required" & ","

                                dBegOilStock = 0
                            End If

                            ' Each day in the window is checked in turn, and a missing row always
                            ' counts as a missing day. With bRequireValidation on, only status O
                            ' days are summed and E days are error days. N days count as missing
                            ' only after the first accepted day (bOkDone), so leading days that
                            ' were never entered are not flagged.
                            Do While dtmDate1 <= dtmEndDateOfLease
                                modMain.d(sLeasePropertyNumber & " - " & Sd(dtmDate1))

                                oDateKey = dtmDate1

                                ' i is the row's position in the per-lease view, or -1 when the
                                ' day has no row.
                                i = dvDaily.Find(oDateKey)

                                If i = -1 Then
                                    sMissingDays = sMissingDays & CStr(dtmDate1.Day).Trim & ","

                                    bQuestionable = True
                                Else
                                    ' When validation is required, statuses other than O, N and E
                                    ' are neither summed nor flagged.
                                    If (MNStr(dvDaily(i)("ProcessingStatus")) <> "O") And bRequireValidation Then
                                        Select Case MNStr(dvDaily(i)("ProcessingStatus"))
                                            Case "N"
                                                If bOkDone Then
                                                    sMissingDays = sMissingDays & CStr(dtmDate1.Day).Trim & ","

                                                    bQuestionable = True
                                                End If

                                            Case "E"
                                                sErrorDays = sErrorDays & CStr(dtmDate1.Day).Trim & ","
                                                bQuestionable = True
                                            Case Else
                                                'nothing to do here
                                        End Select
                                    Else
                                        ' A day is accepted when validation is off, or when its
                                        ' status is O. bValidEquipmentHistory records that at
                                        ' least one day was accepted.
                                        bValidEquipmentHistory = True

                                        ' Without validation, N and E days are flagged the same
                                        ' way, but their values are still added to the totals.
                                        If MNStr(dvDaily(i)("ProcessingStatus")) <> "O" And Not bRequireValidation Then
                                            Select Case MNStr(dvDaily(i)("ProcessingStatus"))
                                                Case "N"
                                                    If bOkDone Then
                                                        sMissingDays = sMissingDays & CStr(dtmDate1.Day).Trim & ","

                                                        bQuestionable = True
                                                    End If

                                                Case "E"
                                                    sErrorDays = sErrorDays & CStr(dtmDate1.Day).Trim & ","
                                                    bQuestionable = True
                                                Case Else
                                                    'nothing to do here
                                            End Select
                                        End If

                                        ' The reasons build the production comment. For example,
                                        ' day 5 with Reason1 Down and Reason2 Rod gives
                                        ' 5-Down&Rod_, day 5 with only Reason2 Leak gives 5-Leak_,
                                        ' and a day with neither reason adds nothing.
                                        sDay = dtmDate1.Day.ToString.Trim()
                                        sDescription = MNStr(dvDaily(i)("Reason1"))
                                        sDescription2 = MNStr(dvDaily(i)("Reason2"))
                                        sFullDesc = ""

                                        If sDescription.Length > 0 Then
                                            sFullDesc = sDay & "-" & sDescription
                                        End If

                                        If sDescription2.Length > 0 Then
                                            If sFullDesc.Length > 0 Then
                                                sFullDesc = sFullDesc & "&" & sDescription2
                                            Else
                                                sFullDesc = sDay & "-" & sDescription2
                                            End If
                                        End If

                                        If sFullDesc.Length > 0 Then
                                            sFullDesc = sFullDesc & "_"
                                        End If

                                        sProductionComment = sProductionComment & sFullDesc

                                        bOkDone = True 'when we find the first ok record, we set this to true.. then we know to start looking for all error or notentered records because if we find one here.. that means we will eventually calculate monthly data...

                                        dGasProduction = dGasProduction + MNDbl(dvDaily(i)("GasProduction"))
                                        dOilProduction = dOilProduction + MNDbl(dvDaily(i)("OilProduction"))
                                        dWaterProduction = dWaterProduction + MNDbl(dvDaily(i)("WaterProduction"))
                                        ' Hours are turned into days before summing, so 24 hours
                                        ' on one day and 12 on the next give 1.5 days produced.
                                        dHoursProduced = dHoursProduced + (MNDbl(dvDaily(i)("HoursProduced")) / 24)
                                        dOilSales = dOilSales + MNDbl(dvDaily(i)("OilSales"))
                                        dWaterDisposition = dWaterDisposition + MNDbl(dvDaily(i)("WaterDisposition"))
                                        dWaterDrawoff = dWaterDrawoff + MNDbl(dvDaily(i)("WaterDrawoff"))
                                        dOilAdjustment = dOilAdjustment + MNDbl(dvDaily(i)("OilAdjustment"))
                                        dOilTransferOn = dOilTransferOn + MNDbl(dvDaily(i)("OilTransferOn"))
                                        dWaterTransferOn = dWaterTransferOn + MNDbl(dvDaily(i)("WaterTransferOn"))
                                        dTreatWithLeaseOil = dTreatWithLeaseOil + MNDbl(dvDaily(i)("TreatWithLeaseOil"))
                                        dGas1 = dGas1 + MNDbl(dvDaily(i)("GasMeter1Rate"))
                                        dGas2 = dGas2 + MNDbl(dvDaily(i)("GasMeter2Rate"))
                                        dGas3 = dGas3 + MNDbl(dvDaily(i)("GasMeter3Rate"))
                                        dGasInjection = dGasInjection + MNDbl(dvDaily(i)("GasInjection"))
                                        dGasFlare = dGasFlare + MNDbl(dvDaily(i)("GasFlare"))
                                        dFuelGas = dFuelGas + MNDbl(dvDaily(i)("FuelGas"))
                                        dWaterInjection = dWaterInjection + MNDbl(dvDaily(i)("WaterInjection"))
                                        dWaterSupply = dWaterSupply + MNDbl(dvDaily(i)("WaterSupply"))

                                        ' dTotalStock is only the current day's oil plus water
                                        ' stock, overwritten each day.
                                        dTotalStock = MNDbl(dvDaily(i)("OilStock")) + MNDbl(dvDaily(i)("WaterStock"))

                                        ' When beginning oil plus water stock is zero and this
                                        ' day's total stock is zero, the tank is taken as starting
                                        ' empty. The beginning stock note is removed, and if no
                                        ' other note remains, beginning stock counts as present
                                        ' and the questionable flag is cleared.
                                        If dBegOilStock + iBegWaterStock = 0 And dTotalStock = 0 Then
                                            sMonthlyComment = Replace(sMonthlyComment, "beg stock required" & ",", "")
                                            If sMonthlyComment = "" Then
                                                bBegOilStockExists = True
                                                bQuestionable = False
                                            End If
                                        End If

                                        'get day's ending stock
                                        If dtmDate1 = dtmEndDateOfLease Then
                                            ' Ending stock is read only on the last day of the
                                            ' window and only from an accepted row. An empty
                                            ' OilStock leaves ending stock missing.
                                            If (MNStr(dvDaily(i)("ProcessingStatus")) = "O") Or Not bRequireValidation Then
                                                If IsDBNull(dvDaily(i)("OilStock")) Then
                                                    dEndOilStock = 0
                                                    iEndWaterStock = 0
                                                    bEndOilStockExists = False
                                                Else
                                                    dEndOilStock = MNDbl(dvDaily(i)("OilStock"))
                                                    iEndWaterStock = MNDbl(dvDaily(i)("WaterStock"))
                                                    bEndOilStockExists = True
                                                End If
                                            End If
                                        End If
                                    End If
                                End If

                                ' prvLoadDailyOtherMonthly runs for the same lease and month on
                                ' every day, and sGaugeNotes takes the first row of each load that
                                ' returns rows.
                                prvLoadDailyOtherMonthly(dtDailyOtherMonthly, sLeasePropertyNumber, dtmMonth)
                                If dtDailyOtherMonthly.Rows.Count > 0 Then
                                    sGaugeNotes = MNStr(dtDailyOtherMonthly.Rows(0)("GaugeNotes"))
                                End If

                                dtmDate1 = DateAdd(DateInterval.Day, 1, dtmDate1)
                            Loop

                            If Not bEndOilStockExists Then
                                dEndOilStock = 0
                                sMonthlyComment = sMonthlyComment & " end stock required" & ","
                            End If

                            If sMissingDays.Trim.Length > 0 Then
                                sMissingDays = " missing days " & sMissingDays
                            End If

                            If sErrorDays.Trim.Length > 0 Then
                                sErrorDays = " error days " & sErrorDays
                            End If

                            ' Each note ends with a comma, so the joined comment ends with one
                            ' before TrimLast runs. For example, beginning stock missing, error
                            ' day 3 and missing days 7 and 8 join to "beg stock required, error
                            ' days 3, missing days 7,8," before trimming.
                            sMonthlyComment = Trim(TrimLast(sMonthlyComment & sErrorDays & sMissingDays, 1))

                            ' The status is E when anything was flagged or either stock is
                            ' missing, and O otherwise. NE below overrides both when no day was
                            ' accepted, and its message replaces all notes.
                            If bQuestionable Or Not bBegOilStockExists Or Not bEndOilStockExists Then
                                sProcessingStatus = "E"
                            Else
                                sProcessingStatus = "O"
                            End If

                            If Not bValidEquipmentHistory Then
                                sProcessingStatus = "NE"

                                sMonthlyComment = "No Equipment"
                            End If

                            ' The new row is added to dtMonthly next to any rows that were already
                            ' loaded.
                            drMonthly = dtMonthly.NewRow
                            drMonthly("Month") = dtmMonth
                            drMonthly("PropertyNumber") = sLeasePropertyNumber
                            drMonthly("GasProduction") = dGasProduction

                            ' With bCalcMonthlyUsingEndingStock, production comes from the stock
                            ' balance instead of the summed daily values. For example, beginning
                            ' stock 100, ending 120, sales 50, drawoff 2, adjustment 0 and
                            ' transfer on 10 give 120 - 100 + 50 + 2 + 0 - 10 = 62.
                            If bCalcMonthlyUsingEndingStock Then
                                dOilProduction = dEndOilStock - dBegOilStock + dOilSales + dWaterDrawoff + dOilAdjustment - dOilTransferOn
                                dWaterProduction = iEndWaterStock - iBegWaterStock + dWaterDisposition - dWaterTransferOn
                            End If

                            ' Oil used to treat the lease is taken off the monthly oil unless
                            ' bTreatWithLeaseOilDailyNegative is set.
                            If bTreatWithLeaseOilDailyNegative Then
                            Else
                                dOilProduction = dOilProduction - dTreatWithLeaseOil
                            End If

                            drMonthly("OilProduction") = dOilProduction
                            drMonthly("WaterProduction") = dWaterProduction

                            drMonthly("DaysProduced") = dHoursProduced
                            drMonthly("OilSales") = dOilSales
                            drMonthly("WaterDisposition") = dWaterDisposition
                            drMonthly("WaterDrawOff") = dWaterDrawoff
                            drMonthly("OilAdjustment") = dOilAdjustment
                            drMonthly("OilTransferOn") = dOilTransferOn
                            drMonthly("BeginOilStock") = dBegOilStock
                            drMonthly("EndingOilStock") = dEndOilStock
                            drMonthly("ProcessingStatus") = sProcessingStatus
                            drMonthly("ProcessingMessage") = Mid(sMonthlyComment, 1, 255)
                            ' Averages divide by the days in the month, not by days produced or by
                            ' days in the window, so 310 of gas in a 31-day month averages 10.
                            drMonthly("AvgGasProduction") = dGasProduction / iDaysInMonth
                            drMonthly("AvgOilProduction") = dOilProduction / iDaysInMonth
                            drMonthly("AvgWaterProduction") = dWaterProduction / iDaysInMonth
                            ' MonthlyComment holds the joined daily reasons, cut to 255 characters
                            ' like ProcessingMessage, and PumperComment holds the gauge notes.
                            drMonthly("MonthlyComment") = Strings.Left(sProductionComment, 255)
                            drMonthly("PumperComment") = sGaugeNotes

                            drMonthly("GasMeter1Rate") = dGas1
                            drMonthly("GasMeter2Rate") = dGas2
                            drMonthly("GasMeter3Rate") = dGas3
                            drMonthly("GasInjection") = dGasInjection

                            drMonthly("GasFlare") = dGasFlare
                            drMonthly("FuelGas") = dFuelGas
                            drMonthly("WaterInjection") = dWaterInjection
                            drMonthly("WaterSupply") = dWaterSupply

                            dtMonthly.Rows.Add(drMonthly)
                        Next
                    End If

                    'Now we add additional information needed for this report
                    Dim dtPumper As New DSWinPumperPal.PumperDataTable
                    ' These tables are loaded for all of S, M, G, C and D. DailyCompressor uses
                    ' the daily where clause, which is narrowed for C and D.
                    Call prvLoadPumper(dtPumper)

                    Dim dtCompany As New DSWinPumperPal.CompanyDataTable
                    Call prvLoadCompany(dtCompany)

                    Dim dtAdditionalParams As DataTable
                    ' prvAddInfo builds its table from the begin and end dates, which may have
                    ' been widened.
                    dtAdditionalParams = prvAddInfo(dtmBegDate, dtmEndDate)

                    Dim dtDailyCompressor As New DSWinPumperPal.DailyCompressorDataTable

                    Call prvLoadDailyCompressorWhere(dtDailyCompressor, sWhereClause)

                    If sReportCode = "C" Then
                        Call DataTableAddColumn(dtDailyCompressor, "CommentsWithoutDownCodes", DataType.String, True)

                        For Each dr In dtDailyCompressor.Rows
                            sTemp = MNStr(dr("Comments"))

                            ' For C, everything up to and including the first underscore is
                            ' dropped, so A1_belt replaced becomes belt replaced. Comments without
                            ' an underscore are kept whole.
                            p = sTemp.IndexOf("_")

                            If Not p = -1 Then
                                sTemp = sTemp.Substring(p + 1)
                            End If

                            dr("CommentsWithoutDownCodes") = sTemp
                        Next
                    End If

                    ' A DataTable can belong to only one DataSet at a time, so each table is added
                    ' on only one path. E, T and T2 add dtLease in their own blocks below.
                    dsPumperPal.Tables.Add(dtLease)
                    dsPumperPal.Tables.Add(dtPumper)
                    dsPumperPal.Tables.Add(dtCompany)
                    dsPumperPal.Tables.Add(dtAdditionalParams)
                    dsPumperPal.Tables.Add(dtDailyCompressor)
                    dsPumperPal.Tables.Add(dtDaily)

                    If sReportCode = "G" Then
                        dsPumperPal.Tables.Add(dtMonthly)
                    End If

                    'get most recent equipment data for compressor and dehy reports
                    Select Case sReportCode
                        Case "C", "D" 'we need to get the most recent EquipmentCompressor date before the end of this report
                            'and get most recent equipment information for the equipmentCompressor table
                            Dim sqldbce2 = New SqlDBCE(sConnString)
                            Dim parameters(0) As SqlServerCe.SqlCeParameter
                            parameters(0) = New SqlServerCe.SqlCeParameter("@EQUIPDATE", dtmEndDate)

                            ' For every lease in EquipmentCompressor, not only the chosen ones,
                            ' the query takes the latest equipment date on or before the report
                            ' end date.
                            dtMostRecentCompEquipDate = sqldbce2.ExecuteDtWithParameters("SELECT PropertyNumber,Max([Date]) as MostRecentDate FROM (SELECT PropertyNumber, [Date] FROM EquipmentCompressor WHERE [Date]<=@EQUIPDATE) AS dt GROUP BY PropertyNumber", parameters)
                            dtMostRecentCompEquipDate.TableName = "MostRecentCompEquipDate"
                            dsPumperPal.Tables.Add(dtMostRecentCompEquipDate)
                            sqldbce2.CloseConnection()

                            'EQUIPMENT COMPRESSOR
                            Dim dtEC As New DSWinPumperPal.EquipmentCompressorDataTable
                            ' sLeaseWhereClause was narrowed to the leases with the equipment, so
                            ' only their compressor history is loaded.
                            Call prvLoadEquipmentCompressorWhere(dtEC, sLeaseWhereClause)
                            dsPumperPal.Tables.Add(dtEC)

                            'DAILY DEHYDRATOR readings of the leases and dates, for D
                            If sReportCode = "D" Then
                                Dim dtDailyDehydrator As New DSWinPumperPal.DailyDehydratorDataTable
                                ' Dehydrator readings use the date-bounded daily where clause.
                                Call prvLoadDailyDehydratorWhere(dtDailyDehydrator, sWhereClause)
                                dsPumperPal.Tables.Add(dtDailyDehydrator)
                            End If

                        Case Else
                            'add additional tables for header
                            'DailyTickets
                            Dim dtDailyTicket = New DSWinPumperPal.DailyTicketDataTable
                            ' Tickets and plunger readings use the date-bounded filter for every
                            ' code on this path.
                            Call prvLoadDailyTicketWhere(dtDailyTicket, sWhereClause)

                            'DailyWellTest
                            Dim dtDailyWellTest = New DSWinPumperPal.DailyWellTestDataTable
                            Dim dtDailyStatus = New DSWinPumperPal.DailyStatusDataTable

                            ' For G, well test and status rows are loaded for the leases over all
                            ' dates, not just the report range. Other codes keep the date filter.
                            If sReportCode = "G" Then
                                prvLoadDailyWelltestWhere(dtDailyWellTest, sLeaseWhereClause)
                                prvLoadDailyStatusWhere(dtDailyStatus, sLeaseWhereClause)
                            Else
                                prvLoadDailyWelltestWhere(dtDailyWellTest, sWhereClause)
                                prvLoadDailyStatusWhere(dtDailyStatus, sWhereClause)
                            End If

                            'DAILY PLUNGER
                            Dim dtDailyPlunger As New DSWinPumperPal.DailyPlungerDataTable

                            Call prvLoadDailyPlungerWhere(dtDailyPlunger, sWhereClause)

                            dsPumperPal.Tables.Add(dtDailyTicket)
                            dsPumperPal.Tables.Add(dtDailyWellTest)
                            dsPumperPal.Tables.Add(dtDailyStatus)
                            dsPumperPal.Tables.Add(dtDailyPlunger)
                    End Select

                ' Other codes, such as E and T, skip the daily pipeline; the blocks below handle
                ' them.
                Case Else

            End Select

            If sReportCode = "E" Or sReportCode = "T" Then
                dsPumperPal.Tables.Add(dtLease)

                Dim dtAdditionalParams As DataTable
                dtAdditionalParams = prvAddInfo(dtmBegDate, dtmEndDate)
                dsPumperPal.Tables.Add(dtAdditionalParams)
            End If

            ' For G and E, the equipment tables are loaded for the chosen leases with no date
            ' limit. For G, this full table sits next to the per-lease copy that is renamed below.
            If sReportCode = "G" Or sReportCode = "E" Then
                Call prvLoadEquipmentDataCollectedWhere(dtEDC, sLeaseWhereClause)
                dsPumperPal.Tables.Add(dtEDC)

                Call prvLoadEquipmentGasMeterWhere(dtEGM, sLeaseWhereClause)
                dsPumperPal.Tables.Add(dtEGM)

                Call prvLoadEquipmentTankWhere(dtTank, sLeaseWhereClause)
                dsPumperPal.Tables.Add(dtTank)
            End If

            ' T loads well tests and status rows for the chosen leases over all dates.
            If sReportCode = "T" Then
                Dim dtDailyWellTest As New DSWinPumperPal.DailyWellTestDataTable
                Call prvLoadDailyWelltestWhere(dtDailyWellTest, sLeaseWhereClause)
                dsPumperPal.Tables.Add(dtDailyWellTest)

                Dim dtDailyStatus As New DSWinPumperPal.DailyStatusDataTable
                Call prvLoadDailyStatusWhere(dtDailyStatus, sLeaseWhereClause)
                dsPumperPal.Tables.Add(dtDailyStatus)
            End If


            ' T2 reads the sWhereClause set at the start of the daily step, so its well tests are
            ' limited to the date range.
            If sReportCode = "T2" Then
                Dim dtPumper As New DSWinPumperPal.PumperDataTable
                Call prvLoadPumper(dtPumper)

                Dim dtCompany As New DSWinPumperPal.CompanyDataTable
                Call prvLoadCompany(dtCompany)

                Dim dtAdditionalParams As DataTable
                dtAdditionalParams = prvAddInfo(dtmBegDate, dtmEndDate)

                dsPumperPal.Tables.Add(dtLease)
                dsPumperPal.Tables.Add(dtAdditionalParams)
                dsPumperPal.Tables.Add(dtPumper)
                dsPumperPal.Tables.Add(dtCompany)

                Dim dtDailyWellTest As New DSWinPumperPal.DailyWellTestDataTable
                Call prvLoadDailyWelltestWhere(dtDailyWellTest, sWhereClause)
                dsPumperPal.Tables.Add(dtDailyWellTest)
            End If

            Select Case sReportCode
                Case "S", "M", "G"
                    dsPumperPal.Tables.Add(dtLease2)
                    ' The per-lease copy is renamed before it is added, because table names in a
                    ' DataSet must be unique and for G the full data-collected table is already
                    ' there.
                    dtEDCSingle.TableName = "EquipmentDataCollected2"
                    dsPumperPal.Tables.Add(dtEDCSingle)

                    Dim rel As DataRelation
                    ' This constructor also creates constraints: Lease.PropertyNumber must be
                    ' unique and every Daily row must have a matching lease, otherwise adding the
                    ' relation fails.
                    rel = New DataRelation("relLease_Daily", dsPumperPal.Tables("Lease").Columns("PropertyNumber"), dsPumperPal.Tables("Daily").Columns("PropertyNumber"))
                    dsPumperPal.Relations.Add(rel)

                    ' This relation creates constraints too, so every EquipmentDataCollected2 row
                    ' must belong to a lease in the Lease table.
                    rel = New DataRelation("relLease_DataCollected", dsPumperPal.Tables("Lease").Columns("PropertyNumber"), dsPumperPal.Tables("EquipmentDataCollected2").Columns("PropertyNumber"))
                    dsPumperPal.Relations.Add(rel)

                    Call DataTableAddColumn(dsPumperPal.Tables("Daily"), "Injection", DataType.Double, True)
                    Call DataTableAddColumn(dsPumperPal.Tables("Monthly"), "Injection", DataType.Double, True)

                    Dim bEquipDatGasMeter As Boolean
                    Dim bStatusDate As Boolean
                    Dim bEquipDatTanks As Boolean
                    Dim bTestDate As Boolean
                    Dim bEquipDatWaterMeter As Boolean
                    Dim bEquipDatWellTest As Boolean
                    Dim sProducingMethod As String

                    ' Each daily row looks up its lease and that lease's first data-collected row
                    ' to decide which values stay shown.
                    For Each drDaily In dsPumperPal.Tables("Daily").Rows
                        drLease = CType(drDaily.GetParentRow("relLease_Daily"), DSWinPumperPal.LeaseRow)
                        Debug.Print(CType(drLease("PropertyNumber"), String))

                        Dim rowsEDC As DataRow() = drLease.GetChildRows("relLease_DataCollected")
                        sProducingMethod = MNStr(drLease("ProducingMethod"))

                        If rowsEDC.Length > 0 Then
                            bEquipDatTanks = MNBln(rowsEDC(0)("EquipDatTanks"))
                            bEquipDatWellTest = MNBln(rowsEDC(0)("EquipDatWellTest"))
                            bEquipDatWaterMeter = MNBln(rowsEDC(0)("EquipDatWaterMeter"))
                            bEquipDatGasMeter = MNBln(rowsEDC(0)("EquipDatGasMeter"))
                        Else
                            bEquipDatTanks = False
                            bEquipDatWellTest = False
                            bEquipDatWaterMeter = False
                        End If

                        If drDaily("TestDate") Is System.DBNull.Value Then
                            bTestDate = False
                        Else
                            bTestDate = True
                        End If

                        If drDaily("StatusDate") Is System.DBNull.Value Then
                            bStatusDate = False
                        Else
                            bStatusDate = True
                        End If

                        ' For injection and disposal wells, the calculated water production is
                        ' shown as Injection and the water production check value is cleared.
                        If sProducingMethod = "INJECTION" Or sProducingMethod = "DISPOSAL" Then
                            drDaily("Injection") = drDaily("WaterProduction") 'the calculted water production is really apart of the injection...
                            drDaily("CheckWaterProduction") = System.DBNull.Value
                        End If

                        ' On a day with a TestDate, for a lease with well test equipment, oil is
                        ' blanked when the lease has no tanks. Water is blanked when it has
                        ' neither tanks nor a water meter, and gas when it has no gas meter.
                        If Not bEquipDatTanks And bEquipDatWellTest Then
                            If bTestDate Then
                                drDaily("OilProduction") = System.DBNull.Value
                            End If
                        End If

                        If Not bEquipDatTanks And Not bEquipDatWaterMeter And bEquipDatWellTest Then
                            If bTestDate Then
                                drDaily("WaterProduction") = System.DBNull.Value
                            End If
                        End If

                        If Not bEquipDatGasMeter And bEquipDatWellTest Then
                            If bTestDate Then
                                drDaily("GasProduction") = System.DBNull.Value
                            End If
                        End If

                    Next

                    ' The Monthly relation is added only for G, the one code whose dataset gets
                    ' the built Monthly table.
                    If sReportCode = "G" Then
                        Call prvCreateGaugeReportDataset(dsPumperPal)

                        rel = New DataRelation("relLease_Monthly", dsPumperPal.Tables("Lease").Columns("PropertyNumber"), dsPumperPal.Tables("Monthly").Columns("PropertyNumber"))
                        dsPumperPal.Relations.Add(rel)
                    End If


                    ' Passing False skips constraints, so CentralLease values need not be unique
                    ' and may point at no Lease2 row.
                    rel = New DataRelation("relLease_Lease2", dsPumperPal.Tables("Lease").Columns("CentralLease"), dsPumperPal.Tables("Lease2").Columns("PropertyNumber"), False)
                    dsPumperPal.Relations.Add(rel)

                    Call DataTableAddColumn(dsPumperPal.Tables("Daily"), "LeaseName", DataType.String, True)
                    ' Daily has a single parent relation, relLease_Daily, so Parent.LeaseName
                    ' needs no relation name.
                    dsPumperPal.Tables("Daily").Columns("LeaseName").Expression = "Parent.LeaseName"

                    If sReportCode = "G" Then
                        Call DataTableAddColumn(dsPumperPal.Tables("Monthly"), "LeaseName", DataType.String, True)
                        dsPumperPal.Tables("Monthly").Columns("LeaseName").Expression = "Parent.LeaseName"
                    End If

                    ' Lease has several child relations, so each aggregate names its relation. Max
                    ' over the linked Lease2 or data-collected rows gives one value per lease, and
                    ' a lease with no match gets null.
                    Call DataTableAddColumn(dsPumperPal.Tables("Lease"), "CentralLeaseName", DataType.String, True)
                    dsPumperPal.Tables("Lease").Columns("CentralLeaseName").Expression = "Max(Child ( relLease_Lease2 ).CentralLeaseName)"

                    Call DataTableAddColumn(dsPumperPal.Tables("Lease"), "EquipDatGasMeter", DataType.Boolean, True)
                    dsPumperPal.Tables("Lease").Columns("EquipDatGasMeter").Expression = "Max(Child ( relLease_DataCollected ).EquipDatGasMeter)"

                    Call DataTableAddColumn(dsPumperPal.Tables("Lease"), "EquipDatTanks", DataType.Boolean, True)
                    dsPumperPal.Tables("Lease").Columns("EquipDatTanks").Expression = "Max(Child ( relLease_DataCollected ).EquipDatTanks)"

                    Call DataTableAddColumn(dsPumperPal.Tables("Lease"), "EquipDatWaterMeter", DataType.Boolean, True)
                    dsPumperPal.Tables("Lease").Columns("EquipDatWaterMeter").Expression = "Max(Child ( relLease_DataCollected ).EquipDatWaterMeter)"

                    Call DataTableAddColumn(dsPumperPal.Tables("Lease"), "EquipDatWellTest", DataType.Boolean, True)
                    dsPumperPal.Tables("Lease").Columns("EquipDatWellTest").Expression = "Max(Child ( relLease_DataCollected ).EquipDatWellTest)"

                    ' These Daily columns read the Lease expression columns just added, so the
                    ' Lease columns have to exist first.
                    Call DataTableAddColumn(dsPumperPal.Tables("Daily"), "CentralLeaseName", DataType.String, True)
                    dsPumperPal.Tables("Daily").Columns("CentralLeaseName").Expression = "Parent.CentralLeaseName"

                    Call DataTableAddColumn(dsPumperPal.Tables("Daily"), "EquipDatGasMeter", DataType.Boolean, True)
                    dsPumperPal.Tables("Daily").Columns("EquipDatGasMeter").Expression = "Parent.EquipDatGasMeter"

                    Call DataTableAddColumn(dsPumperPal.Tables("Daily"), "EquipDatTanks", DataType.Boolean, True)
                    dsPumperPal.Tables("Daily").Columns("EquipDatTanks").Expression = "Parent.EquipDatTanks"

                    Call DataTableAddColumn(dsPumperPal.Tables("Daily"), "EquipDatWaterMeter", DataType.Boolean, True)
                    dsPumperPal.Tables("Daily").Columns("EquipDatWaterMeter").Expression = "Parent.EquipDatWaterMeter"

                    Call DataTableAddColumn(dsPumperPal.Tables("Daily"), "EquipDatWellTest", DataType.Boolean, True)
                    dsPumperPal.Tables("Daily").Columns("EquipDatWellTest").Expression = "Parent.EquipDatWellTest"

                    Call DataTableAddColumn(dsPumperPal.Tables("Daily"), "Injection", DataType.Double, True)

                    ' Monthly gets the same lease values through relLease_Monthly, added above for
                    ' G.
                    If sReportCode = "G" Then
                        Call DataTableAddColumn(dsPumperPal.Tables("Monthly"), "CentralLeaseName", DataType.String, True)
                        dsPumperPal.Tables("Monthly").Columns("CentralLeaseName").Expression = "Parent.CentralLeaseName"

                        Call DataTableAddColumn(dsPumperPal.Tables("Monthly"), "EquipDatGasMeter", DataType.Boolean, True)
                        dsPumperPal.Tables("Monthly").Columns("EquipDatGasMeter").Expression = "Parent.EquipDatGasMeter"

                        Call DataTableAddColumn(dsPumperPal.Tables("Monthly"), "EquipDatTanks", DataType.Boolean, True)
                        dsPumperPal.Tables("Monthly").Columns("EquipDatTanks").Expression = "Parent.EquipDatTanks"

                        Call DataTableAddColumn(dsPumperPal.Tables("Monthly"), "EquipDatWaterMeter", DataType.Boolean, True)
                        dsPumperPal.Tables("Monthly").Columns("EquipDatWaterMeter").Expression = "Parent.EquipDatWaterMeter"

                        Call DataTableAddColumn(dsPumperPal.Tables("Monthly"), "EquipDatWellTest", DataType.Boolean, True)
                        dsPumperPal.Tables("Monthly").Columns("EquipDatWellTest").Expression = "Parent.EquipDatWellTest"

                        Call DataTableAddColumn(dsPumperPal.Tables("Monthly"), "Injection", DataType.Double, True)

                    End If

                Case Else

            End Select

            iPumperNo = prvGetCurrentPumperNo()

            iPumper = prvGetCurrentPumperNo()
            ' The company row supplies the name used in the file name.
            drCompany = prvGetCurrentCompanyRow()

            Dim sCompanyName As String = drCompany.CompanyName

            Dim dtmTime As DateTime = Now

            ' The name is the folder, company, pumper number in four digits, year-month-day,
            ' report code, 24-hour time as hhmmss, then _Temp.xml. For example, pumper 7 running
            ' report G at 14:05:09 gives ..._0007_..._G_140509_Temp.xml, so runs stay apart down
            ' to the second.
            Dim sTempXmlFileName As String = String.Format("{0}{1}_{2:0000}_{3:0000}-{4:00}-{5:00}_{6}_{7:00}{8:00}{9:00}_Temp.xml", sFTPFolder, sCompanyName, iPumper, dtmTime.Year, dtmTime.Month, dtmTime.Day, sReportCode, dtmTime.Hour, dtmTime.Minute, dtmTime.Second)

            ' WriteSchema puts the table schema into the file, so a reader can rebuild the tables
            ' with their column types.
            dsPumperPal.WriteXml(sTempXmlFileName, XmlWriteMode.WriteSchema)

            ' The final name drops _Temp. RemoveUTCOffset2 is given the temporary file and the
            ' final name, and sXmlFileName is what the caller gets back.
            sXmlFileName = Replace(sTempXmlFileName, "_Temp", "")
            bResult = RemoveUTCOffset2(sTempXmlFileName, sXmlFileName)

            ' When bIDE is set, the latest file is also copied to the fixed name dsPumperPal.xml
            ' in the same folder, after any older copy is deleted.
            If bIDE Then
                Dim sIDEXmlFileName As String = sFTPFolder & "dsPumperPal.xml"

                If FileExists(sIDEXmlFileName) Then DeleteFile(sIDEXmlFileName)

                FileCopy(sXmlFileName, sIDEXmlFileName)
            End If

            'You always need to do this...
            prvCreateReport = True
        Catch ex As Exception
            ' The result is set True only just before this Catch, so an exception anywhere in the
            ' block makes the function return False.
            Call ErrMsg(ex, sApp)
            Exit Function
        End Try

    End Function

#End Region

End Class
