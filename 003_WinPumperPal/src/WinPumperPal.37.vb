Imports WinPumperPal_DataAccessPkg

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region "Reports Tab"

    ''' <summary>
    ''' On the first entry the report list is filled (the dates are set at load). Every entry
    ''' reloads the lease list, so leases added or deactivated since show as they are now.
    ''' </summary>
    Private Sub prvReportSelected()
        If cboReportType.Items.Count = 0 Then
            cboReportType.Items.AddRange(New Object() {Constants.DATA_VIEWER_DAILY, Constants.DATA_VIEWER_MONTHLY, Constants.SEND_TESTS_AND_STATUS, Constants.SEND_EQUIPMENT, _
                Constants.SINGLE_DAY_REPORT_LEASE, Constants.SINGLE_DAY_REPORT_WELLS, Constants.MULTIPLE_DAY_REPORT_LEASE, Constants.MULTIPLE_DAY_REPORT_WELLS, _
                Constants.MONTHLY_GAUGE_SHEET, Constants.MONTHLY_ONE_LINE_SUMMARY_REPORT, Constants.RUN_TICKET_REPORT, Constants.WELLTEST_REPORT, _
                Constants.COMPRESSOR_REPORT, Constants.DEHYDRATOR_REPORT})
            cboReportType.SelectedIndex = 0
        End If

        ' Checking the box (when the ini says so) sets report-by to Lease itself.
        chkReportAdvancedLeaseSelection.Checked = bReportAdvancedLeaseSelection
        If cboReportBy.SelectedIndex = -1 Then
            cboReportBy.Text = "Lease"
        Else
            cboReportBy_SelectedIndexChanged(cboReportBy, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' The prvCreateReport code of a report name: S one day, M a date range, G a month, T2 the well
    ''' tests of a date range, T all tests and status, E all equipment, C compressor, D dehydrator.
    ''' "" for a name not in the list.
    ''' </summary>
    Private Function prvGetReportCode(ByVal sReportName As String) As String
        Select Case sReportName
            Case Constants.DATA_VIEWER_DAILY, Constants.SINGLE_DAY_REPORT_LEASE, Constants.SINGLE_DAY_REPORT_WELLS
                Return "S"
            Case Constants.MULTIPLE_DAY_REPORT_LEASE, Constants.MULTIPLE_DAY_REPORT_WELLS, Constants.RUN_TICKET_REPORT
                Return "M"
            Case Constants.DATA_VIEWER_MONTHLY, Constants.MONTHLY_GAUGE_SHEET, Constants.MONTHLY_ONE_LINE_SUMMARY_REPORT
                Return "G"
            Case Constants.WELLTEST_REPORT
                Return "T2"
            Case Constants.SEND_TESTS_AND_STATUS
                Return "T"
            Case Constants.SEND_EQUIPMENT
                Return "E"
            Case Constants.COMPRESSOR_REPORT
                Return "C"
            Case Constants.DEHYDRATOR_REPORT
                Return "D"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Shows the dates the chosen report reads: one day, a begin and end date, or a month. The
    ''' tests-and-status and equipment sends take every record of the leases and show none.
    ''' </summary>
    Public Sub Report_SelectedIndexChanged()
        Dim sReportCode As String = prvGetReportCode(cboReportType.Text)
        Dim bOneDay As Boolean = (sReportCode = "S")
        Dim bMonth As Boolean = (sReportCode = "G")
        Dim bRange As Boolean = Not (bOneDay Or bMonth Or sReportCode = "T" Or sReportCode = "E")

        GroupBox45.Visible = bOneDay Or bMonth Or bRange
        m_lblReportBeginDate.Text = If(bOneDay, "Date :", "Begin Date :")
        m_lblReportBeginDate.Visible = bOneDay Or bRange
        dtpReportBeginDate.Visible = bOneDay Or bRange
        m_lblReportEndDate.Visible = bRange
        dtpReportEndDate.Visible = bRange
        m_lblReportMonth.Visible = bMonth
        dtpReportMonth.Visible = bMonth
    End Sub

    ''' <summary>
    ''' Builds the chosen report's DataSet (and its XML in the FTP folder) for the checked leases,
    ''' then shows it: the Send names in frmDataViewer, which sends the XML, the others in
    ''' frmReport. A month runs from the gauge sheet start day (ini GaugeSheetStartDay).
    ''' </summary>
    Public Sub RunReport_Click()
        Dim sReportName As String = cboReportType.Text
        Dim sReportCode As String = prvGetReportCode(sReportName)
        Dim sTitle As String
        Dim sXmlFileName As String = ""
        Dim sRouteName As String = GetFileNameWithoutExtension(sLastRoute)
        Dim ds As DataSet = Nothing

        If sReportCode = "" Then
            InfoMsg("Must select a report", sApp)
            Exit Sub
        End If

        Select Case sReportCode
            Case "S"
                dtmBegDate = dtpReportBeginDate.Value.Date
                dtmEndDate = dtmBegDate
            Case "G"
                dtmReportMonth = GetBeginOfMonth(dtpReportMonth.Value)
                dtmBegDate = dtmReportMonth
                If iGaugeSheetStartDay > 1 Then dtmBegDate = DateAdd(DateInterval.Day, iGaugeSheetStartDay - 1, dtmBegDate)
                dtmEndDate = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, dtmBegDate))
            Case "T", "E"
                dtmBegDate = dtmNow.Date
                dtmEndDate = dtmBegDate
            Case Else
                dtmBegDate = dtpReportBeginDate.Value.Date
                dtmEndDate = dtpReportEndDate.Value.Date
        End Select

        If sReportCode = "G" Then
            sTitle = sReportName & " - " & dtmReportMonth.ToString("MMMM yyyy")
        ElseIf dtmBegDate = dtmEndDate Then
            sTitle = sReportName & " - " & dtmBegDate.ToString("MM/dd/yy")
        Else
            sTitle = sReportName & " - " & dtmBegDate.ToString("MM/dd/yy") & " to " & dtmEndDate.ToString("MM/dd/yy")
        End If

        Me.Cursor = Cursors.WaitCursor
        Try
            bResult = prvCreateReport(dtmBegDate, dtmEndDate, sTitle, sXmlFileName, ds, sRouteName, sReportCode, cboReportBy.Text, cboReportByList.Text)
        Finally
            Me.Cursor = Cursors.Default
        End Try
        If Not bResult Then Exit Sub

        Select Case sReportName
            Case Constants.DATA_VIEWER_DAILY, Constants.DATA_VIEWER_MONTHLY, Constants.SEND_TESTS_AND_STATUS, Constants.SEND_EQUIPMENT
                Dim frm As New frmDataViewer
                frm.Ds = ds
                frm.Title = sTitle
                frm.XMLFileName = sXmlFileName
                frm.RouteName = sRouteName
                frm.ReportType = sReportCode
                frm.ShowDialog()
            Case Else
                Dim frm As New frmReport
                frm.ReportName = sReportName
                frm.Title = sTitle
                frm.ReportData = ds
                frm.ShowDialog()
        End Select
    End Sub

    ''' <summary>
    ''' Row 0 "(All)" checks every lease, row 1 "(None)" clears them, and checking a lease clears
    ''' both. As in the dialogs' lease lists, the focused row decides and ParentIdx, whose check is
    ''' changing, is left alone. bIsCheckingLeases keeps these checks from coming back here.
    ''' </summary>
    Public Sub Leases_ItemCheck(ByVal ParentIdx As Integer)
        Try
            bIsCheckingLeases = True
            If m_lstReportLeases.SelectedIndex = 0 Then
                m_lstReportLeases.SetItemChecked(1, False)
                For i As Integer = 2 To m_lstReportLeases.ItemCount - 1
                    If ParentIdx <> i Then m_lstReportLeases.SetItemChecked(i, True)
                Next
            ElseIf m_lstReportLeases.SelectedIndex = 1 Then
                For i As Integer = 2 To m_lstReportLeases.ItemCount - 1
                    If ParentIdx <> i Then m_lstReportLeases.SetItemChecked(i, False)
                Next
                If ParentIdx <> 0 Then m_lstReportLeases.SetItemChecked(0, False)
            Else
                m_lstReportLeases.SetItemChecked(1, False)
                m_lstReportLeases.SetItemChecked(0, False)
            End If
        Finally
            bIsCheckingLeases = False
        End Try
    End Sub

#End Region

End Class
