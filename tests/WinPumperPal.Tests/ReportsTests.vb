Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

' The Reports tab's jobs through the main window's own code, on a copy of the demo route
' (Templates\DEMO_0001.sdf: leases with daily gauges 8/1-8/5/2009), with the window shown as the
' start leaves it and the Reports tab selected.
Public Class ReportsTests
    Implements IDisposable

    ''' <summary>
    ''' The demo route's gauges run from 8/1 to 8/5/2009. This last day serves as both the report
    ''' date and dtmNow, so the program's "today" falls inside the data.
    ''' </summary>
    Private ReadOnly m_dtmDay As Date = #8/5/2009#
    ''' <summary>
    ''' Each test works in its own temporary folder holding a copy of the demo route and an FTP
    ''' folder. Reports that write rows or files therefore change only this copy.
    ''' </summary>
    Private ReadOnly m_sFolder As String = Path.Combine(Path.GetTempPath(), "reports-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly m_sRoute As String = Path.Combine(m_sFolder, "DEMO_0001.sdf")
    Private ReadOnly m_frm As Global.WinPumperPal.WinPumperPal

    Public Sub New()
        Dim sApp As String = AppDomain.CurrentDomain.BaseDirectory
        Directory.CreateDirectory(Path.Combine(m_sFolder, "FTP"))
        File.Copy(Path.Combine(sApp, "Templates", "DEMO_0001.sdf"), m_sRoute)

        ' modMain's globals are set by reflection because its fields may be non-public. The three
        ' folder globals are given a trailing "/".
        prvSetGlobal("sAppFolder", sApp.TrimEnd("/"c) & "/")
        prvSetGlobal("sReportFolder", Path.Combine(sApp, "Reports") & "/")
        prvSetGlobal("sFTPFolder", Path.Combine(m_sFolder, "FTP") & "/")
        prvSetGlobal("sLastRoute", m_sRoute)
        prvSetGlobal("sConnString", "Data Source=" & m_sRoute)
        ' The ini section and both ini files point into the test folder, so settings read or
        ' written while a test runs stay there.
        prvSetGlobal("sIniSection", "DEMO")
        prvSetGlobal("UserIni", New IniFile(Path.Combine(m_sFolder, "PumperPalUser.ini")))
        prvSetGlobal("AppIni", New IniFile(Path.Combine(m_sFolder, "PumperPal.ini")))
        prvSetGlobal("bDB", True)
        ' dtmNow is fixed to the demo's last day, so every run sees the same date. A gauge sheet
        ' start day of 1 gives calendar months; one test sets it to 2.
        prvSetGlobal("dtmNow", m_dtmDay)
        prvSetGlobal("iGaugeSheetStartDay", 1)
        prvSetGlobal("dtmLastCalcTime", Date.MinValue)

        ' The window is shown as the start leaves it, and its tab control is set to page 3, the
        ' Reports tab, before any test touches the report controls.
        m_frm = New Global.WinPumperPal.WinPumperPal
        m_frm.Show()
        CType(prvMember("m_tbMain"), DevExpress.XtraTab.XtraTabControl).SelectedTabPageIndex = 3
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposed, not closed: closing the main window ends the application's message loops.
        m_frm.Dispose()
        ' An IOException on delete is swallowed, so cleanup does not fail a test that passed.
        Try
            Directory.Delete(m_sFolder, True)
        Catch ex As IOException
        End Try
    End Sub

    <Fact>
    Public Sub SingleDay_TwoLeases_HoldsTheirDaysRows()
        prvReportType(Constants.SINGLE_DAY_REPORT_LEASE)
        CType(prvMember("dtpReportBeginDate"), DateTimePicker).Value = m_dtmDay
        ' With two leases checked, the single-day report must hold one Daily row for each lease,
        ' each dated m_dtmDay, with two different property numbers.
        Dim aLeases() As String = prvCheckTwoLeases()

        Dim frm As Global.WinPumperPal.frmReport = CType(prvRunReport(), Global.WinPumperPal.frmReport)

        Dim dtDaily As DataTable = frm.ReportData.Tables("Daily")
        Assert.Equal(2, dtDaily.Rows.Count)
        For Each dr As DataRow In dtDaily.Rows
            Assert.Contains(CStr(dr("PropertyNumber")), aLeases)
            Assert.Equal(m_dtmDay, CDate(dr("Date")))
        Next
        Assert.NotEqual(dtDaily.Rows(0)("PropertyNumber"), dtDaily.Rows(1)("PropertyNumber"))
    End Sub

    <Fact>
    Public Sub MonthlyGaugeSheet_HoldsOneRowPerDayOfTheMonth()
        prvReportType(Constants.MONTHLY_GAUGE_SHEET)
        ' Any day of July selects that month. With start day 1 the sheet spans 7/1 to 7/31, which
        ' is 31 Daily rows for each lease, plus one Monthly row for each lease.
        CType(prvMember("dtpReportMonth"), DateTimePicker).Value = #7/15/2009#
        Dim aLeases() As String = prvCheckTwoLeases()

        Dim frm As Global.WinPumperPal.frmReport = CType(prvRunReport(), Global.WinPumperPal.frmReport)

        For Each sLease As String In aLeases
            ' The Select sorted on Date returns the lease's rows in date order, so aDays(i) can be
            ' checked against 7/1 plus i days.
            Dim aDays() As DataRow = frm.ReportData.Tables("Daily").Select("PropertyNumber='" & sLease & "'", "Date")
            Assert.Equal(31, aDays.Length)
            For i As Integer = 0 To 30
                Assert.Equal(#7/1/2009#.AddDays(i), CDate(aDays(i)("Date")))
            Next
            Assert.Single(frm.ReportData.Tables("Monthly").Select("PropertyNumber='" & sLease & "'"))
        Next
    End Sub

    <Fact>
    Public Sub DailySend_WritesItsXmlWithTheCheckedLeasesRows()
        prvReportType(Constants.DATA_VIEWER_DAILY)
        CType(prvMember("dtpReportBeginDate"), DateTimePicker).Value = m_dtmDay
        Dim aLeases() As String = prvCheckTwoLeases()

        ' The daily data-viewer job opens a frmDataViewer rather than a frmReport, and it writes
        ' its XML into the FTP folder.
        Assert.IsType(Of Global.WinPumperPal.frmDataViewer)(prvRunReport())

        ' Written as COMPANY_NNNN_yyyy-MM-dd_S_HHmmss.xml, beside the _Temp.xml it is made from.
        Dim sXml As String = Assert.Single(Directory.GetFiles(Path.Combine(m_sFolder, "FTP"), "DEMO_0001_*_S_*.xml").Where(Function(s) Not s.EndsWith("_Temp.xml")))
        Dim ds As New DataSet
        ' ReadXml rebuilds the tables from the written file, so the asserts check the file's
        ' contents and not data in memory.
        ds.ReadXml(sXml)
        Dim dtDaily As DataTable = ds.Tables("Daily")
        Assert.Equal(2, dtDaily.Rows.Count)
        For Each dr As DataRow In dtDaily.Rows
            Assert.Contains(CStr(dr("PropertyNumber")), aLeases)
        Next
    End Sub

    <Fact>
    Public Sub GaugeSheet_RunsFromTheStartDayOfTheIni()
        ' With start day 2, the July sheet runs from 7/2 through 8/1: the month shifted by one day
        ' and still 31 days long.
        prvSetGlobal("iGaugeSheetStartDay", 2)
        prvReportType(Constants.MONTHLY_GAUGE_SHEET)
        CType(prvMember("dtpReportMonth"), DateTimePicker).Value = #7/15/2009#
        Dim aLeases() As String = prvCheckTwoLeases()

        Dim frm As Global.WinPumperPal.frmReport = CType(prvRunReport(), Global.WinPumperPal.frmReport)

        Dim aDays() As DataRow = frm.ReportData.Tables("Daily").Select("PropertyNumber='" & aLeases(0) & "'", "Date")
        Assert.Equal(#7/2/2009#, CDate(aDays(0)("Date")))
        Assert.Equal(#8/1/2009#, CDate(aDays(aDays.Length - 1)("Date")))
    End Sub

    <Fact>
    Public Sub ReportType_ShowsTheDatesItReads()
        ' Each report type shows only the date pickers it reads: begin only, begin and end, or
        ' month only. The equipment send hides the whole date group box.
        prvReportType(Constants.SINGLE_DAY_REPORT_WELLS)
        Assert.Equal("Date :", CType(prvMember("m_lblReportBeginDate"), Label).Text)
        Assert.Equal({True, False, False}, prvDatesShown())
        prvReportType(Constants.RUN_TICKET_REPORT)
        Assert.Equal({True, True, False}, prvDatesShown())
        prvReportType(Constants.MONTHLY_ONE_LINE_SUMMARY_REPORT)
        Assert.Equal({False, False, True}, prvDatesShown())
        prvReportType(Constants.SEND_EQUIPMENT)
        Assert.False(CType(prvMember("GroupBox45"), GroupBox).Visible)
    End Sub

    <Fact>
    Public Sub LeaseList_AllChecksEveryLease_NoneClearsThem()
        ' Index 0 of the list is "(All)" and index 1 is "(None)". The leases follow from index 2.
        Dim lst As CheckedListBoxControl = CType(prvMember("m_lstReportLeases"), CheckedListBoxControl)
        prvCheckTwoLeases()
        lst.SelectedIndex = 0
        ' Checking "(All)" checks every item except "(None)", giving ItemCount - 1 checked items
        ' with index 1 clear. Checking "(None)" afterwards leaves only its own entry, "0",
        ' checked.
        lst.SetItemChecked(0, True)
        Assert.Equal(lst.ItemCount - 1, lst.CheckedItems.Count)
        Assert.False(lst.GetItemChecked(1))
        lst.SelectedIndex = 1
        lst.SetItemChecked(1, True)
        Assert.Equal(New String() {"0"}, prvChecked(lst))
    End Sub

    <Fact>
    Public Sub SavedGroup_SavedInTheGroupTable_ChecksItsLeases_Deleted()
        CType(prvMember("chkReportAdvancedLeaseSelection"), CheckBox).Checked = True
        CType(prvMember("cboReportBy"), ComboBox).Text = "Saved Group"
        ' The numbers are sorted so they compare with prvGroupRows, which orders the rows by
        ' property number.
        Dim aLeases() As String = prvCheckTwoLeases().OrderBy(Function(x) x).ToArray()

        ' Saving asks for a name in an InputDialog, which the driver fills with "North" and
        ' confirms.
        Using New DialogDriver(Sub(f)
                                   If TypeOf f Is InputDialog Then
                                       f.Controls.Find("txtValue", True)(0).Text = "North"
                                       DialogDriver.Button(f, "btnOK").PerformClick()
                                   End If
                               End Sub)
            CType(prvMember("btnSaveGroup"), Button).PerformClick()
        End Using
        ' The Group table gets one row for each checked lease under "North", and none for "(All)"
        ' or "(None)".
        Assert.Equal(aLeases.Select(Function(x) "North|" & x), prvGroupRows())

        ' Choosing the group again checks its leases and no others.
        Dim lst As CheckedListBoxControl = CType(prvMember("m_lstReportLeases"), CheckedListBoxControl)
        ' Checking "(None)" clears the list first, so choosing the group below must check the
        ' group's leases by itself.
        lst.SelectedIndex = 1
        lst.SetItemChecked(1, True)
        Dim cboList As ComboBox = CType(prvMember("cboReportByList"), ComboBox)
        ' The combo is cleared to -1 first, so picking "North" is a real change of selection.
        cboList.SelectedIndex = -1
        cboList.SelectedIndex = cboList.FindStringExact("North")
        Assert.Equal(aLeases, prvChecked(lst).OrderBy(Function(x) x))

        ' Delete removes the group's rows from the Group table.
        CType(prvMember("btnDeleteGroup"), Button).PerformClick()
        Assert.Empty(prvGroupRows())
    End Sub

    ' The dehydrator report holds the dehydrator readings of the days and leases that collect them.
    <Fact>
    Public Sub Dehydrator_HoldsTheDehydratorReadings()
        prvReportType(Constants.DEHYDRATOR_REPORT)
        CType(prvMember("dtpReportBeginDate"), DateTimePicker).Value = m_dtmDay
        CType(prvMember("dtpReportEndDate"), DateTimePicker).Value = m_dtmDay
        Dim aLeases() As String = prvCheckTwoLeases()
        Dim db As New WinPumperPal_DataAccessPkg.SqlDBCE("Data Source=" & m_sRoute)
        ' Every lease is marked as collecting dehydrator readings, and one reading of 250 is added
        ' for the first checked lease on the report day. The report must hold just that row.
        db.ExecuteNonQueryWithParameters("UPDATE EquipmentDataCollected SET EquipDatDehydrator = @p1", {New System.Data.SqlServerCe.SqlCeParameter("@p1", True)}, False)
        db.ExecuteNonQueryWithParameters("INSERT INTO DailyDehydrator (PropertyNumber, [Date], TowerPress) VALUES (@p1, @p2, @p3)", _
            {New System.Data.SqlServerCe.SqlCeParameter("@p1", aLeases(0)), New System.Data.SqlServerCe.SqlCeParameter("@p2", m_dtmDay), New System.Data.SqlServerCe.SqlCeParameter("@p3", 250.0)}, False)

        Dim frm As Global.WinPumperPal.frmReport = CType(prvRunReport(), Global.WinPumperPal.frmReport)

        Dim dr As DataRow = Assert.Single(frm.ReportData.Tables("DailyDehydrator").Rows.Cast(Of DataRow)())
        Assert.Equal(aLeases(0), CStr(dr("PropertyNumber")))
        Assert.Equal(250.0, CDbl(dr("TowerPress")))
    End Sub

    ' With only "(None)" checked no lease is chosen, and the report does not run.
    <Fact>
    Public Sub NoneOnly_MustSelectALease()
        prvReportType(Constants.SINGLE_DAY_REPORT_LEASE)
        Dim lst As CheckedListBoxControl = CType(prvMember("m_lstReportLeases"), CheckedListBoxControl)
        lst.SelectedIndex = 1
        lst.SetItemChecked(1, True)
        Dim lShown As New List(Of String)
        Using New DialogDriver(Sub(f)
                                   lShown.Add(prvMessageText(f))
                                   f.Close()
                               End Sub)
            ' RunReport_Click is called directly. Each form shown is recorded and closed, and the
            ' only one expected is the message.
            m_frm.RunReport_Click()
        End Using
        Assert.Equal(New String() {"Must select a lease"}, lShown)
    End Sub

    ' A group saved with "(All)" checked holds the leases, not the "(All)" row.
    <Fact>
    Public Sub SavedGroup_FromAll_HoldsTheLeasesOnly()
        CType(prvMember("chkReportAdvancedLeaseSelection"), CheckBox).Checked = True
        CType(prvMember("cboReportBy"), ComboBox).Text = "Saved Group"
        Dim lst As CheckedListBoxControl = CType(prvMember("m_lstReportLeases"), CheckedListBoxControl)
        lst.SelectedIndex = 0
        lst.SetItemChecked(0, True)
        Using New DialogDriver(Sub(f)
                                   If TypeOf f Is InputDialog Then
                                       f.Controls.Find("txtValue", True)(0).Text = "All"
                                       DialogDriver.Button(f, "btnOK").PerformClick()
                                   Else
                                       f.Close()
                                   End If
                               End Sub)
            CType(prvMember("btnSaveGroup"), Button).PerformClick()
        End Using
        ' Checking "(All)" alone saves the demo route's three leases under the group.
        Assert.Equal(New String() {"All|42-001", "All|42-002", "All|42-003"}, prvGroupRows())
    End Sub

    ' The gauge sheet for July recalculates 7/31, whose gauges give the demo's opening stock: 8/1,
    ' calculated again after it, is valid and sent.
    <Fact>
    Public Sub GaugeSheetForJuly_LeavesAugustFirstValid()
        ' The July gauge sheet runs first, so its recalculation is in the route before the 8/1
        ' daily send reads ProcessingStatus. Both rows must then be "O".
        prvReportType(Constants.MONTHLY_GAUGE_SHEET)
        CType(prvMember("dtpReportMonth"), DateTimePicker).Value = #7/15/2009#
        prvCheckTwoLeases()
        prvRunReport()
        prvReportType(Constants.DATA_VIEWER_DAILY)
        CType(prvMember("dtpReportBeginDate"), DateTimePicker).Value = #8/1/2009#
        prvRunReport()

        Dim sXml As String = Assert.Single(Directory.GetFiles(Path.Combine(m_sFolder, "FTP"), "DEMO_0001_*_S_*.xml").Where(Function(s) Not s.EndsWith("_Temp.xml")))
        Dim ds As New DataSet
        ds.ReadXml(sXml)
        Assert.Equal(New String() {"O", "O"}, ds.Tables("Daily").Rows.Cast(Of DataRow)().Select(Function(dr) CStr(dr("ProcessingStatus"))).ToArray())
    End Sub

    ' A property number with an apostrophe, as O'Neil, is quoted in the gauge sheet's filters.
    <Fact>
    Public Sub GaugeSheet_LeaseWithAnApostrophe_HoldsItsDays()
        Dim db As New WinPumperPal_DataAccessPkg.SqlDBCE("Data Source=" & m_sRoute)
        ' The lease's property number is changed in the route to one holding an apostrophe.
        db.ExecuteNonQueryWithParameters("UPDATE Lease SET PropertyNumber = @p1 WHERE PropertyNumber = @p2", _
            {New System.Data.SqlServerCe.SqlCeParameter("@p1", "42'003"), New System.Data.SqlServerCe.SqlCeParameter("@p2", "42-003")}, False)
        ' Choosing Lease again reloads the lease list from the route.
        Dim cboBy As ComboBox = CType(prvMember("cboReportBy"), ComboBox)
        cboBy.Text = "Saved Group"
        cboBy.Text = "Lease"
        prvReportType(Constants.MONTHLY_GAUGE_SHEET)
        CType(prvMember("dtpReportMonth"), DateTimePicker).Value = #7/15/2009#
        Assert.Contains("42'003", prvCheckTwoLeases())

        Dim frm As Global.WinPumperPal.frmReport = CType(prvRunReport(), Global.WinPumperPal.frmReport)

        ' In a DataTable filter, an apostrophe inside a string literal is doubled, so '42''003'
        ' matches 42'003.
        Assert.Equal(31, frm.ReportData.Tables("Daily").Select("PropertyNumber='42''003'").Length)
    End Sub

    ' The compressor report adds the days missing in the range to the leases with a compressor, which
    ' it shows, and writes none to the leases without one, which it leaves out.
    <Fact>
    Public Sub Compressor_AddsTheMissingDaysOfTheLeasesWithACompressorOnly()
        prvReportType(Constants.COMPRESSOR_REPORT)
        CType(prvMember("dtpReportBeginDate"), DateTimePicker).Value = #8/1/2009#
        CType(prvMember("dtpReportEndDate"), DateTimePicker).Value = #8/7/2009#
        ' Only the first checked lease is marked as having a compressor.
        Dim aLeases() As String = prvCheckTwoLeases()
        Dim db As New WinPumperPal_DataAccessPkg.SqlDBCE("Data Source=" & m_sRoute)
        db.ExecuteNonQueryWithParameters("UPDATE EquipmentDataCollected SET EquipDatCompressor = @p1 WHERE PropertyNumber = @p2", _
            {New System.Data.SqlServerCe.SqlCeParameter("@p1", True), New System.Data.SqlServerCe.SqlCeParameter("@p2", aLeases(0))}, False)

        Dim frm As Global.WinPumperPal.frmReport = CType(prvRunReport(), Global.WinPumperPal.frmReport)

        ' The range 8/1 to 8/7 is seven days for the compressor lease, although the demo's gauges
        ' stop at 8/5, so the report supplies 8/6 and 8/7.
        Assert.Equal(7, frm.ReportData.Tables("Daily").Select("PropertyNumber='" & aLeases(0) & "'").Length)
        ' The route itself must hold no Daily row after 8/5 for the lease without a compressor.
        Dim dt As DataTable = db.ExecuteDtWithParameters("SELECT COUNT(*) FROM Daily WHERE PropertyNumber = @p1 AND [Date] > @p2", _
            {New System.Data.SqlServerCe.SqlCeParameter("@p1", aLeases(1)), New System.Data.SqlServerCe.SqlCeParameter("@p2", m_dtmDay)})
        Assert.Equal(0, CInt(dt.Rows(0)(0)))
    End Sub

    ' The report list as the user picks from it.
    Private Sub prvReportType(ByVal sReportName As String)
        ' The report is selected by its index in Items, as a pick from the list would do. A name
        ' not in the list gives -1 and clears the selection.
        Dim cbo As ComboBox = CType(prvMember("cboReportType"), ComboBox)
        cbo.SelectedIndex = cbo.Items.IndexOf(sReportName)
    End Sub

    ' Clicks "(None)", then the first two leases of the list, as a user does; returns their numbers.
    Private Function prvCheckTwoLeases() As String()
        Dim lst As CheckedListBoxControl = CType(prvMember("m_lstReportLeases"), CheckedListBoxControl)
        ' "(None)" at index 1 is clicked first to clear any checks, then the leases at indexes 2
        ' and 3. SelectedIndex is set before each check, as a mouse click sets it.
        For Each i As Integer In New Integer() {1, 2, 3}
            lst.SelectedIndex = i
            lst.SetItemChecked(i, True)
        Next
        ' Checking a lease unchecks "(None)", so exactly the two leases remain checked.
        Assert.Equal(2, lst.CheckedItems.Count)
        Return New String() {CStr(CType(lst.Items(2), DataRowView)("PropertyNumber")), CStr(CType(lst.Items(3), DataRowView)("PropertyNumber"))}
    End Function

    ' Runs the report; the viewer it opens is taken and closed. A message box on the way is noted
    ' and closed, so the test fails on it rather than waiting.
    Private Function prvRunReport() As Form
        Dim frmShown As Form = Nothing
        Dim sMessages As String = ""
        Using New DialogDriver(Sub(f)
                                   ' The report viewer is kept and closed. Any other visible form
                                   ' apart from the main window is taken as a message, and its
                                   ' text is collected.
                                   If TypeOf f Is Global.WinPumperPal.frmReport OrElse TypeOf f Is Global.WinPumperPal.frmDataViewer Then
                                       frmShown = f
                                       f.Close()
                                   ElseIf f IsNot m_frm AndAlso f.Visible Then
                                       sMessages &= f.Text & ": " & prvMessageText(f) & vbCrLf
                                       f.Close()
                                   End If
                               End Sub)
            m_frm.RunReport_Click()
        End Using
        ' A message fails the test here with its text. A job that opened no viewer fails on the
        ' null check.
        Assert.Equal("", sMessages)
        Assert.NotNull(frmShown)
        Return frmShown
    End Function

    Private Shared Function prvMessageText(ByVal f As Form) As String
        ' Message boxes keep their text in a private msgbox_text field. For other forms the title
        ' is used instead.
        Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        If fi Is Nothing Then Return f.Text
        Return CStr(fi.GetValue(f))
    End Function

    ' The property numbers of the checked leases.
    Private Shared Function prvChecked(ByVal lst As CheckedListBoxControl) As String()
        ' CheckedItems is read by index. Each entry's string is the lease's property number, and
        ' the "(None)" entry gives "0".
        Return Enumerable.Range(0, lst.CheckedItems.Count).Select(Function(i) CStr(lst.CheckedItems(i))).ToArray()
    End Function

    Private Function prvDatesShown() As Boolean()
        Return New Boolean() {CType(prvMember("dtpReportBeginDate"), Control).Visible, CType(prvMember("dtpReportEndDate"), Control).Visible, _
                              CType(prvMember("dtpReportMonth"), Control).Visible}
    End Function

    Private Function prvGroupRows() As String()
        ' The Group table is read through the data-access package's table adapter, pointed at this
        ' test's route copy.
        Dim ta As New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.GroupTableAdapter
        ta.Connection.ConnectionString = "Data Source=" & m_sRoute
        Dim dt As DataTable = New WinPumperPal_DataAccessPkg.DSWinPumperPal.GroupDataTable
        ta.Fill(dt)
        ' Rows are ordered by property number and returned as "GroupName|PropertyNumber", the form
        ' the asserts expect.
        Return dt.Select("", "PropertyNumber").Select(Function(dr) CStr(dr("GroupName")) & "|" & CStr(dr("PropertyNumber"))).ToArray()
    End Function

    Private Function prvMember(ByVal sName As String) As Object
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        ' A designer control can be a property or a plain field, so a property is tried first. An
        ' unknown name then fails on the null field.
        Dim p As PropertyInfo = m_frm.GetType().GetProperty(sName, flags)
        If p IsNot Nothing Then Return p.GetValue(m_frm, Nothing)
        Return m_frm.GetType().GetField(sName, flags).GetValue(m_frm)
    End Function

    Private Shared Sub prvSetGlobal(ByVal sName As String, ByVal oValue As Object)
        ' modMain is looked up by name in the program's assembly. Its fields are static, so
        ' SetValue takes Nothing as the target.
        GetType(Global.WinPumperPal.WinPumperPal).Assembly.GetType("WinPumperPal.modMain") _
            .GetField(sName, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(Nothing, oValue)
    End Sub

End Class
