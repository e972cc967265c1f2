' Lets the user pick leases and a date, then autofills each chosen lease's Daily record for that
' date from its previous-day record, recalculates it, and logs each result to a log viewer window.
' The caller supplies the lease table through DtReportLeases before the form loads, and Load binds
' it to the checked list. The first two list entries act as check-all and clear-all controls,
' handled by Leases_ItemCheck. btnOk_Click turns the checked property numbers into a comma list,
' then for each lease reads or creates the Daily row, decides from the statuses and the two check
' boxes whether to autofill, saves the row, and calls the main form's calculation and validation.
Imports WinPumperPal_DataAccessPkg

Public Class dfrmAutoFill
    Private sTransferToFileSpec As String
    Private sTransferToConnString As String

    ''' <summary>
    ''' Lease rows supplied by the caller. The first two rows are the list's control entries, not
    ''' leases, and are dropped before lease-name lookups in btnOk_Click.
    ''' </summary>
    Private m_dtReportLeases As DataTable
    Private sPropertyNumbers As String
    Private sPropertyNumbers2 As String

    Private LogViewer As frmLogViewer

    Private Sub dfrmAutoFill_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lstLeases.DataSource = m_dtReportLeases
        lstLeases.DisplayMember = "LeaseName"
        lstLeases.ValueMember = "PropertyNumber"
        ' Starts with the first entry checked, so the supplied table must contain at least one
        ' row.
        lstLeases.SetItemChecked(0, True)
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim sLeaseName As String = ""
        Dim kLeaseProperty As String
        Dim sMessage2 As String = ""

        Dim drDaily As DSWinPumperPal.DailyRow = Nothing

        Dim dtDaily As DSWinPumperPal.DailyDataTable
        Dim daDaily As New DSWinPumperPalTableAdapters.DailyTableAdapter
        daDaily.Connection.ConnectionString = modMain.sConnString
        dtDaily = New DSWinPumperPal.DailyDataTable

        Dim bNewDay As Boolean = False
        Dim drPrevDay As DSWinPumperPal.DailyRow = Nothing

        Dim sProcessingStatus As String = ""
        Dim bOnlySI As Boolean = False
        Dim bForceAutofill As Boolean = False
        bOnlySI = chkOnlySI.Checked
        bForceAutofill = chkForceAutofill.Checked

        Dim items = lstLeases.CheckedItems

        ' Builds the lists from the checked values. For example, 101 and 205 give "'101','205'"
        ' here and "101,205" in sPropertyNumbers2.
        sPropertyNumbers = ""
        For i As Integer = 0 To items.Count - 1
            ' Checked items equal to "0" are left out of both lists.
            If items(i) <> "0" Then
                If sPropertyNumbers = "" Then
                    sPropertyNumbers = "'" & items(i).ToString & "'"
                    ' For Reporting, we dont need the apostrophes
                    sPropertyNumbers2 = items(i).ToString
                Else
                    sPropertyNumbers = sPropertyNumbers & ",'" & items(i).ToString & "'"
                    ' For Reporting, we dont need the apostrophes
                    sPropertyNumbers2 = sPropertyNumbers2 & "," & items(i).ToString
                End If
            End If
        Next

        ' If no lease is chosen, the user is told and the method returns before the log window
        ' opens.
        If sPropertyNumbers = "" Then
            Msg2.ErrMsg("Must select a lease", sApp)
            Exit Sub
        End If


        LogViewer = New frmLogViewer
        LogViewer.Title = "Results of Autofill"
        LogViewer.LogFileSpec = sUserFolder & "Autofill.txt"
        LogViewer.EmailAddress = ""
        LogViewer.EmailSubject = "Results of  Autofill"
        LogViewer.Show()

        Dim dateAutofill As DateTime = dtpAutofillDate.Value.Date


        ' Works on a copy so the bound table is untouched. Deleting the first two rows requires at
        ' least two rows, and setting the key fails if the remaining rows repeat a PropertyNumber.
        Dim dt2 As DataTable = m_dtReportLeases.Copy()
        dt2.Rows(0).Delete()
        dt2.Rows(1).Delete()
        dt2.PrimaryKey = New DataColumn() {dt2.Columns("PropertyNumber")}

        Dim LeaseArray() As String
        ' Only the unquoted list is split into lease keys for the loop.
        LeaseArray = sPropertyNumbers2.Split(",")

        LogViewer.LineBlue = "Results of Automatic Autofill for " & dateAutofill.ToString("MM-dd-yyyy")
        LogViewer.LineBlue = "--------------------------------------------------------------"

        For Each kLease As String In LeaseArray
            ' Each lease has its own Try block, so a failure is logged in red and the loop goes on
            ' to the next lease.
            Try
                ' Get Lease Name for This Lease Table. Get properties 
                sLeaseName = Util.MNStr(My.Forms.WinPumperPal.prvGetLeaseName(dt2, kLease)).Trim
                LogViewer.LineBlue = "----- " & sLeaseName & "(" & kLease.Trim & ") -----"

                ' Get previous day for this property, return row or Nothing
                drPrevDay = My.Forms.WinPumperPal.prvGetPrevDayByLease(kLease, dateAutofill)

                kLeaseProperty = ""
                sMessage2 = ""

                If IsNothing(drPrevDay) Then
                    kLeaseProperty = "Not Autofilled, no record for previous day"
                Else

                    ' Read the current day's record, or new if does not exist. 
                    ' Make sure processing status is not "E"
                    If Util.MNStr(drPrevDay.Item("Status")) = "SI" And bOnlySI Or Not bOnlySI Then

                        ' Reached when the previous day's Status is "SI" or the only-SI box is
                        ' unchecked, because And binds tighter than Or in the test above.
                        daDaily.FillByID(dtDaily, kLease, dateAutofill)
                        ' An existing row for the date is reused. Otherwise a new row is created,
                        ' keyed by property and date, and is not yet in the table.
                        If dtDaily.Rows.Count > 0 Then
                            drDaily = dtDaily.Rows(0)
                            bNewDay = False
                        Else
                            drDaily = dtDaily.NewDailyRow()
                            drDaily.Item("PropertyNumber") = kLease
                            drDaily.Item("Date") = dateAutofill
                            bNewDay = True
                        End If
                        sProcessingStatus = Util.MNStr(drDaily.Item("ProcessingStatus"))

                        ' Only a ProcessingStatus of E, N or blank is eligible. Force autofills
                        ' regardless of content; without Force, autofill runs only when both
                        ' Status and ProducingMethod count as empty under Util.IsNothing2.
                        Select Case sProcessingStatus
                            Case "E", "N", ""
                                If bForceAutofill Then
                                    My.Forms.WinPumperPal.prvAutofillDaily(drPrevDay, drDaily)
                                Else
                                    If Util.IsNothing2(drDaily.Item("Status")) And Util.IsNothing2(drDaily.Item("ProducingMethod")) Then
                                        My.Forms.WinPumperPal.prvAutofillDaily2(drPrevDay, drDaily)
                                    Else
                                        kLeaseProperty = "Not Autofilled, record to be autofilled may contain data"
                                    End If
                                End If
                            Case Else
                                kLeaseProperty = "Not Autofilled, record already contains data"
                        End Select

                        If kLeaseProperty.Trim.Length > 0 Then
                            LogViewer.LineGreen = kLeaseProperty
                        End If

                        ' A new row is attached to the table before saving; an existing row
                        ' already belongs to it.
                        If bNewDay Then
                            dtDaily.AddDailyRow(drDaily)
                        End If

                        ' The row is saved, and calculation runs, even when the row was not
                        ' autofilled.
                        daDaily.Update(drDaily)

                        'bResult autofills records and calls prvcalc - returns sMessage
                        bResult = My.Forms.WinPumperPal.prvCalcAndValidate(sMessage2, True, kLease, dateAutofill, False)

                        ' Success is logged only when no skip message was already written; on
                        ' failure, the text left in sMessage2 is logged.
                        If bResult Then
                            If kLeaseProperty.Trim.Length = 0 Then LogViewer.LineGreen = "Autofilled successfully"
                        Else
                            LogViewer.LineRed = "*** " & sMessage2
                        End If
                    Else
                        ' The previous day was not "SI" while the only-SI box was checked, so
                        ' nothing is saved or recalculated.
                        kLeaseProperty = "Not Autofilled , not SI"
                        LogViewer.LineGreen = kLeaseProperty
                    End If
                End If
            Catch ex As Exception
                LogViewer.LineRed = "*** " & ex.Message
            End Try

        Next
        LogViewer.LineBlue = "--------------------------------------------------------------"
        LogViewer.LineBlue = "Autofill completed"
    End Sub

    Private Sub lstLeases_ItemCheck(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles lstLeases.ItemCheck
        Try
            Leases_ItemCheck(e.Index)
        Catch ex As Exception
            Msg2.ErrMsg(ex, sApp)
            Exit Sub
        End Try
    End Sub

    Private Sub Leases_ItemCheck(ByVal ParentIdx As Integer)
        ' Branches on the selected entry, not on the toggled one. Entry 0 checks every lease and
        ' clears entry 1; entry 1 clears every lease and entry 0; any lease clears both control
        ' entries. ParentIdx, the item being toggled, is never set here.
        If lstLeases.SelectedIndex = 0 Then
            lstLeases.SetItemChecked(1, False)
            For i As Integer = 2 To lstLeases.ItemCount - 1
                If ParentIdx <> i Then
                    lstLeases.SetItemChecked(i, True)
                End If
            Next
        ElseIf lstLeases.SelectedIndex = 1 Then
            For i As Integer = 2 To lstLeases.ItemCount - 1
                If ParentIdx <> i Then
                    lstLeases.SetItemChecked(i, False)
                End If
            Next
            If ParentIdx <> 0 Then
                lstLeases.SetItemChecked(0, False)
            End If
        Else
            lstLeases.SetItemChecked(1, False)
            lstLeases.SetItemChecked(0, False)
        End If
    End Sub

    ''' <summary>
    ''' Must be set before the form is shown, because Load binds this table.
    ''' </summary>
    Public WriteOnly Property DtReportLeases() As DataTable
        Set(ByVal value As DataTable)
            m_dtReportLeases = value
        End Set
    End Property

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Close, then Dispose, so the dialog cannot be shown again.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
