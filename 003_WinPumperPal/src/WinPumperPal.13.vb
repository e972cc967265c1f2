' Creates, loads, autofills, saves and deletes daily summary rows, and seeds LACT and oil meter
' rows, for a property number and date, using the typed dataset m_dsWinPumperPal and table
' adapters that all connect through sConnString. Most entry points do nothing unless bDB is True.
' Loading a summary first runs prvCheckDailySummaryByDate, which inserts and saves a missing row
' through prvAddDailySummary and then autofills it from the row dated one day earlier. The shared
' Daily table and the m_bsDailySummary binding source hold the rows being edited.
' m_bCreatingDailySummary is held True while rows are inserted or range-filled.
Imports Chilkat
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports WinPumperPal.Globals
Imports WinPumperPal_DataAccessPkg
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository


Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region " Variables "

#End Region

#Region " Functions "

    ''' <summary>
    ''' Returns True when the adapter's count query finds at least one DailyLACT row for this
    ''' property, date, tank and ticket. It returns False when bDB is off or the count is zero, and
    ''' also when the count is Nothing, because a comparison with a null Integer? gives Nothing,
    ''' which If treats as False.
    ''' </summary>
    Private Function prvCheckExistingLACTRow(ByVal sPropertyNumber As String, ByVal dtmDate As DateTime, ByVal nTankNumber As Integer, ByVal strTicketNumber As String) As Object
        Dim bNewRow As Boolean = False
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyLACTTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim nKount As Integer? = ta.CheckExistingDailyLACT(sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)
            If nKount > 0 Then
                bNewRow = True
            End If
        End If
        Return bNewRow
    End Function

    ''' <summary>
    ''' Clearing the shared DailyLACT table first leaves the new row as the only one in it. The new
    ''' row gets fixed TicketType "0" and DispositionCode "LACT", and its meter fields are then
    ''' seeded from the previous LACT row.
    ''' </summary>
    Private Sub prvAddDailyLACT(ByVal sPropertyNumber As String, ByVal dtmDate As DateTime, _
       ByVal nTankNumber As Integer, ByVal strTicketNumber As String, ByVal dtTicketDate As DateTime)
        If bDB Then
            m_dsWinPumperPal.DailyLACT.Clear()
            Dim drDailyLACT As DSWinPumperPal.DailyLACTRow = m_dsWinPumperPal.DailyLACT.NewDailyLACTRow()
            drDailyLACT.PropertyNumber = sPropertyNumber
            drDailyLACT._Date = dtmDate
            drDailyLACT.TankNumber = nTankNumber
            drDailyLACT.TicketNumber = strTicketNumber
            drDailyLACT.TicketDate = dtTicketDate
            drDailyLACT.TicketType = "0"
            drDailyLACT.DispositionCode = "LACT"
            m_dsWinPumperPal.DailyLACT.AddDailyLACTRow(drDailyLACT)

            prvSetPreviousMeterReadingToDailyLACT(sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)
        End If

    End Sub
    ''' <summary>
    ''' Whichever branch runs, PriorMtrReading ends up equal to the previous row's MtrReading, null
    ''' included. An assignment is made only when the current value is null, the previous value is
    ''' null, or the two differ.
    ''' </summary>
    Private Sub prvSetPreviousMeterReadingToDailyOilMeter(ByVal sPropertyNumber As String, ByVal dtmDate As DateTime, ByVal nTankNumber As Integer, ByVal strTicketNumber As String)
        If bDB Then
            Dim drCurrentDailyOilMeter As DSWinPumperPal.DailyOilMeterRow = prvGetCurrentDailyOilMeterRow()
            Dim drPreviousDailyOilMeter As DSWinPumperPal.DailyOilMeterRow = prvGetPreviousDailyOilMeterRow(sPropertyNumber, dtmDate)

            If Not drCurrentDailyOilMeter Is Nothing Then
                If Not drPreviousDailyOilMeter Is Nothing Then
                    ' A null Bbls is taken to mean nothing has been measured yet. In that case
                    ' UseOdometer and MtrFactor are carried over from the previous row, so a
                    ' factor of, say, 1.002 stays in force until it is changed.
                    If IsDBNull(drCurrentDailyOilMeter("Bbls")) Then
                        drCurrentDailyOilMeter("UseOdometer") = drPreviousDailyOilMeter("UseOdometer")
                        drCurrentDailyOilMeter("MtrFactor") = drPreviousDailyOilMeter("MtrFactor")
                    End If
                    If IsDBNull(drCurrentDailyOilMeter("PriorMtrReading")) Then
                        drCurrentDailyOilMeter("PriorMtrReading") = drPreviousDailyOilMeter("MtrReading")
                    ElseIf IsDBNull(drPreviousDailyOilMeter("MtrReading")) Then
                        drCurrentDailyOilMeter("PriorMtrReading") = drPreviousDailyOilMeter("MtrReading")
                    Else
                        If drCurrentDailyOilMeter("PriorMtrReading") <> drPreviousDailyOilMeter("MtrReading") Then
                            drCurrentDailyOilMeter("PriorMtrReading") = drPreviousDailyOilMeter("MtrReading")
                        End If
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Works like prvSetPreviousMeterReadingToDailyOilMeter but on DailyLACT rows. The previous row
    ''' is looked up by property and date only.
    ''' </summary>
    Private Sub prvSetPreviousMeterReadingToDailyLACT(ByVal sPropertyNumber As String, ByVal dtmDate As DateTime, ByVal nTankNumber As Integer, ByVal strTicketNumber As String)
        If bDB Then
            Dim drCurrentDailyLACT As DSWinPumperPal.DailyLACTRow = prvGetCurrentDailyLACTRow()
            Dim drPreviousDailyLACT As DSWinPumperPal.DailyLACTRow = prvGetPreviousDailyLACTRow(sPropertyNumber, dtmDate)

            If Not drCurrentDailyLACT Is Nothing Then
                If Not drPreviousDailyLACT Is Nothing Then
                    If IsDBNull(drCurrentDailyLACT("Bbls")) Then
                        drCurrentDailyLACT("UseOdometer") = drPreviousDailyLACT("UseOdometer")
                        drCurrentDailyLACT("MtrFactor") = drPreviousDailyLACT("MtrFactor")
                    End If
                    If IsDBNull(drCurrentDailyLACT("PriorMtrReading")) Then
                        drCurrentDailyLACT("PriorMtrReading") = drPreviousDailyLACT("MtrReading")
                    ElseIf IsDBNull(drPreviousDailyLACT("MtrReading")) Then
                        drCurrentDailyLACT("PriorMtrReading") = drPreviousDailyLACT("MtrReading")
                    Else
                        If drCurrentDailyLACT("PriorMtrReading") <> drPreviousDailyLACT("MtrReading") Then
                            drCurrentDailyLACT("PriorMtrReading") = drPreviousDailyLACT("MtrReading")
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills a private DailyLACTDataTable, so the shared DailyLACT table is not disturbed. Tank 0
    ''' and an empty ticket are passed as the adapter's last two arguments. The first row returned
    ''' is used, or Nothing when the query returns no rows. Unlike its callers, this function does
    ''' not check bDB.
    ''' </summary>
    Private Function prvGetPreviousDailyLACTRow(ByVal sPropertyNumber As String, _
        ByVal dtmDate As DateTime) As DSWinPumperPal.DailyLACTRow

        Dim drPrevDailyLACT As DSWinPumperPal.DailyLACTRow = Nothing
        Dim dsPrevDailyLact As New DSWinPumperPal.DailyLACTDataTable
        Dim ta As New DSWinPumperPalTableAdapters.DailyLACTTableAdapter
        ta.Connection.ConnectionString = sConnString
        ta.FillPreviousByID(dsPrevDailyLact, sPropertyNumber, dtmDate, 0, "")

        If dsPrevDailyLact.Rows.Count > 0 Then
            drPrevDailyLACT = dsPrevDailyLact.Rows(0)
        Else
            drPrevDailyLACT = Nothing
        End If

        Return drPrevDailyLACT

    End Function
    Private Sub prvLoadDailySummary(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            ' Runs before the fill, so a missing row for the date is inserted, saved and
            ' autofilled before it is read back into the shared Daily table.
            prvCheckDailySummaryByDate(sPropertyNumber, dtmDate)
            Dim tadaily As New DSWinPumperPalTableAdapters.DailyTableAdapter
            tadaily.Connection.ConnectionString = sConnString
            tadaily.FillByID(m_dsWinPumperPal.Daily, sPropertyNumber, dtmDate)
        End If
    End Sub
    Private Sub prvLoadDailySummary(ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByVal dtBeginDate As Date, ByVal dtEndDate As Date)
        If bDB Then
            ' Dropping the time part makes the range run from midnight to midnight. A begin date
            ' with a time of 15:30, for example, would otherwise leave out that day's own row.
            dtBeginDate = dtBeginDate.Date
            dtEndDate = dtEndDate.Date
            prvCheckDailySummaryByDate(sPropertyNumber, dtmDate)
            prvCheckDailySummaryByDateRange(sPropertyNumber, dtBeginDate, dtEndDate)
            Dim tadaily As New DSWinPumperPalTableAdapters.DailyTableAdapter
            tadaily.Connection.ConnectionString = sConnString
            ' The flag is True only for the duration of the range fill, matching the way
            ' prvAddDailySummary sets it around its insert.
            m_bCreatingDailySummary = True
            tadaily.FillByLeaseAndDateRange(m_dsWinPumperPal.Daily, sPropertyNumber, dtBeginDate, dtEndDate)
            m_bCreatingDailySummary = False
        End If
    End Sub
    ''' <summary>
    ''' Returns True only if the row for dtmDate was autofilled. Otherwise ErrMsg2, which is reset
    ''' at entry, explains why not. A missing row is always inserted and saved first, even if
    ''' autofill is later refused.
    ''' </summary>
    Function prvAutomaticAutofill(ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByRef ErrMsg2 As String) As Boolean
        ErrMsg2 = ""
        Try
            'returns a summary row for specified date, or a new row if one does not exist
            Dim bNewRowCreated As Boolean = False
            Dim drDaily As DSWinPumperPal.DailyRow = prvGetDailySummaryRowByLease(sPropertyNumber, dtmDate)
            If drDaily Is Nothing Then
                'add new row to daily and drDaily
                drDaily = prvAddDailySummary(sPropertyNumber, dtmDate) 'drDaily is new row, defaulted
                bNewRowCreated = True
            End If
            Dim drPrevDay As DSWinPumperPal.DailyRow = prvGetPrevDayByLease(sPropertyNumber, dtmDate)
            If Not IsNothing(drPrevDay) Then
                Dim ProcessingStatusPrevDay As String = MNStr(drPrevDay("ProcessingStatus"))
                ' The previous day must itself hold data. A ProcessingStatus of N, empty or E
                ' stops the autofill, and any other code lets it go on.
                Select Case ProcessingStatusPrevDay
                    Case "N", ""
                        ErrMsg2 = "Not Autofilled, No data on previous day"
                        Return False
                    Case "E"
                        ErrMsg2 = "Not Autofilled, Error on previous day"
                        Return False
                End Select
                If bNewRowCreated Then
                    prvAutofillDaily(drPrevDay, drDaily)
                    ' Only the new-row path saves here. The prvAutofillDaily2 path leaves its
                    ' changes pending in the row.
                    prvSaveDailyRow(drDaily)
                Else
                    Dim ProcessingStatusNewDay As String = MNStr(drDaily("ProcessingStatus"))
                    Select Case ProcessingStatusNewDay
                        Case "E", "N", "" ' for the current rcd in daily
                            ' An existing row is filled only if it has no Status and no
                            ' ProducingMethod, so values already typed into the row are never
                            ' overwritten.
                            If IsNothing2(drDaily("Status")) And IsNothing2(drDaily("ProducingMethod")) Then
                                prvAutofillDaily2(drPrevDay, drDaily)
                            Else
                                ErrMsg2 = "Not Autofilled, Record to be autofilled may contain data"
                                Return False
                            End If
                        Case Else
                            ErrMsg2 = "Not Autofilled, Record already contains data"
                            Return False
                    End Select
                End If
                Return True
            Else
                ErrMsg2 = "Not Autofilled, No Record for previous day"
                Return False
            End If

        Catch ex As Exception
            ErrMsg2 = "Not Autofilled, " & ex.Message
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Same flow as prvAutomaticAutofill, but without the previous-day status checks and with no
    ''' save after autofill. It returns True whenever a row exists for the day before, whether or
    ''' not anything was filled. Errors are shown through Msg2 and give False.
    ''' </summary>
    Function prvCheckDailySummaryByDate(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As Boolean
        Try
            'returns a summary row for specified date, or a new row if one does not exist
            Dim bNewRowCreated As Boolean = False
            Dim drDaily As DSWinPumperPal.DailyRow = prvGetDailySummaryRowByLease(sPropertyNumber, dtmDate)
            If drDaily Is Nothing Then
                'add new row to daily and drDaily
                drDaily = prvAddDailySummary(sPropertyNumber, dtmDate) 'drDaily is new row, defaulted
                bNewRowCreated = True
            End If
            Dim drPrevDay As DSWinPumperPal.DailyRow = prvGetPrevDayByLease(sPropertyNumber, dtmDate)
            If Not IsNothing(drPrevDay) Then
                'will read previous day values and set 
                'drDaily values only if ProcessingStatus is E or N 
                'and status and producing method are null
                If bNewRowCreated Then
                    prvAutofillDaily(drPrevDay, drDaily)
                Else
                    Dim ProcessingStatus As String = MNStr(drDaily("ProcessingStatus"))
                    ' Unlike prvAutomaticAutofill, an empty ProcessingStatus does not qualify
                    ' here; only E or N does.
                    If IsNothing2(drDaily("Status")) And IsNothing2(drDaily("ProducingMethod")) And (ProcessingStatus = "E" Or ProcessingStatus = "N") Then
                        prvAutofillDaily2(drPrevDay, drDaily)
                    End If
                End If
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Msg2.ErrMsg(ex.Message, "")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Adds the row to the shared Daily table and saves it straight away. Because Update receives
    ''' the whole table, any other pending Daily changes are written too. The Finally block clears
    ''' m_bCreatingDailySummary even when the insert or save throws; the exception then passes to
    ''' the caller.
    ''' </summary>
    Function prvAddDailySummary(ByVal sPropertyNumber As String, ByVal dtValue As Date) As DSWinPumperPal.DailyRow
        m_bCreatingDailySummary = True
        Dim drNewDaily As DSWinPumperPal.DailyRow = Nothing
        Try
        drNewDaily = m_dsWinPumperPal.Daily.NewDailyRow()
        drNewDaily.PropertyNumber = sPropertyNumber
        drNewDaily._Date = dtValue
        m_dsWinPumperPal.Daily.AddDailyRow(drNewDaily)
        ' Commits any edit in progress on the bound row, so it is part of the data that Update
        ' writes.
        m_bsDailySummary.EndEdit()
        Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter
        ta.Connection.ConnectionString = sConnString
        ta.Update(m_dsWinPumperPal.Daily)
        Finally
            m_bCreatingDailySummary = False
        End Try
        Return drNewDaily
    End Function
    ''' <summary>
    ''' Rows with ProcessingStatus O are left alone. N rows are always refilled through
    ''' prvAutofillDaily, whatever they already hold. Nothing is saved here.
    ''' </summary>
    Private Sub prvAutoFillNoData(ByRef drDaily As DSWinPumperPal.DailyRow)
        If Not drDaily Is Nothing Then
            Dim ProcessingStatus As String = MNStr(drDaily("ProcessingStatus"))
            If ProcessingStatus = "O" Then
                Return
            End If
            Dim drPrevDay As DSWinPumperPal.DailyRow = prvGetPrevDayByLease(drDaily.PropertyNumber, drDaily._Date) 'note:if function is called from Summary, table is cleared and only has prev day data from grid row.
            If Not IsNothing(drPrevDay) Then
                'will read previous day values and set 
                'drDaily values only if ProcessingStatus is N 
                'and status and producing method are null
                If ProcessingStatus = "N" Then
                    prvAutofillDaily(drPrevDay, drDaily)
                Else
                    ' N rows were handled above, so only an E row whose Status and ProducingMethod
                    ' are both empty reaches prvAutofillDaily2.
                    If IsNothing2(drDaily("Status")) And IsNothing2(drDaily("ProducingMethod")) And (ProcessingStatus = "E" Or ProcessingStatus = "N") Then
                        prvAutofillDaily2(drPrevDay, drDaily)
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' A result of 0 can mean either no row or a failed query, because exceptions and a null count
    ''' both return 0.
    ''' </summary>
    Private Function prvGetDailySummaryCount(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As Integer
        Try
            Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim i As Integer? = ta.GetCountByPropertyNumberAndDate(sPropertyNumber, dtmDate)
            If i.HasValue Then
                Return i.Value
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Private Sub prvSaveDailySummary()
        d("prvSaveDailySummary")

        If bDB Then
            ' EndEdit pushes the grid's in-progress edit into the row first. Without it,
            ' GetChanges could return Nothing and the edit would not be saved.
            m_bsDailySummary.EndEdit()
            If Not IsNothing(m_dsWinPumperPal.Daily.GetChanges) Then
                Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter
                ta.Connection.ConnectionString = sConnString
                ta.Update(m_dsWinPumperPal.Daily)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes the binding source's current row. If there is none, the date is loaded first and the
    ''' current row is taken again. That load runs prvCheckDailySummaryByDate, which can insert a
    ''' row for the date before the delete. Delete only marks the row, and prvSaveDailySummary sends
    ''' the deletion to the database.
    ''' </summary>
    Private Sub prvDeleteDailySummary(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        Dim drDaily As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()
        If drDaily Is Nothing Then
            prvLoadDailySummary(sPropertyNumber, dtmDate)
            drDaily = prvGetCurrentDailySummaryRow()
        End If
        If Not drDaily Is Nothing Then
            drDaily.Delete()
            prvSaveDailySummary()
        End If

    End Sub
    ''' <summary>
    ''' Also updates m_dtmDate to the row's date and m_dtmMonth from GetBeginOfMonth. If there is no
    ''' current row or the cast fails, it returns Nothing and leaves both fields unchanged.
    ''' </summary>
    Private Function prvGetCurrentDailySummaryRow() As DSWinPumperPal.DailyRow
        Dim drDaily As DSWinPumperPal.DailyRow = Nothing
        Try
            drDaily = DirectCast(DirectCast(m_bsDailySummary.Current, DataRowView).Row, DSWinPumperPal.DailyRow)
            m_dtmDate = drDaily._Date
            m_dtmMonth = GetBeginOfMonth(m_dtmDate)
        Catch ex As Exception
            drDaily = Nothing
        End Try
        Return drDaily
    End Function

    Private Sub prvLoadMostRecentDailyByLease(ByVal sPropertyNumber As String)
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter
            ta.Connection.ConnectionString = sConnString
            ' Clearing first means the shared table holds only what this fill returns.
            m_dsWinPumperPal.Daily.Clear()
            ta.FillMostRecentByLease(m_dsWinPumperPal.Daily, sPropertyNumber)
        End If
    End Sub
    ''' <summary>
    ''' Replaces the shared Daily table's contents with the row dated one day before dtmDate.
    ''' DateAdd handles month and year boundaries, so the first day of a month gives the last day of
    ''' the month before.
    ''' </summary>
    Private Sub prvLoadPrevDayByLease(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.Daily.Clear()
            ta.FillByID(m_dsWinPumperPal.Daily, sPropertyNumber, DateAdd(DateInterval.Day, -1, dtmDate))
        End If
    End Sub

    ''' <summary>
    ''' Uses a private DailyDataTable, unlike prvLoadPrevDayByLease, so the bound Daily rows stay in
    ''' place. It returns Nothing when bDB is off or no row exists for the day before.
    ''' </summary>
    Function prvGetPrevDayByLease(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As DSWinPumperPal.DailyRow
        Dim drPrevDay As DSWinPumperPal.DailyRow = Nothing
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.DailyTableAdapter
            ta.Connection.ConnectionString = sConnString
            Dim dt As New DSWinPumperPal.DailyDataTable
            ta.FillByID(dt, sPropertyNumber, DateAdd(DateInterval.Day, -1, dtmDate))
            If dt.Rows.Count > 0 Then
                drPrevDay = dt.Rows(0)
            Else
                drPrevDay = Nothing
            End If
        End If
        Return drPrevDay
    End Function
#End Region


End Class
