' Shows a report DataSet's Daily or Monthly table in one DevExpress grid, lets the user narrow it
' by lease, by lease-versus-well rows and to error rows, and uploads the report's XML file as a
' zip over FTP. The caller sets Ds, Title, XMLFileName, RouteName and ReportType before the form
' loads. Load runs LoadReport, which seeds the lease picker and picks the starting grid. rg
' selects the table, rg2 selects lease rows or well rows, and cboLease selects one PropertyNumber.
' Each change ends in Filter2, which rebuilds m_Filter and rebinds Daily2BindingSource. The
' well-view state that Filter2 records is what btnSendRoute_Click checks before it sends.
Imports DevExpress.XtraEditors
Public Class frmDataViewer
    ''' <summary>
    ''' Report data with a Lease table, plus Daily and Monthly tables for the reports that have rows
    ''' to show; btnRefresh_Click replaces it with a freshly built set.
    ''' </summary>
    Private m_ds As DataSet
    Private m_Title As String
    ''' <summary>
    ''' Data source of the lease picker; LoadReport and FilterLease rebuild it against the current
    ''' Lease table.
    ''' </summary>
    Private dvLease As DataView

    Private m_XMLFileName As String
    Private m_RouteName As String
    ''' <summary>
    ''' LoadReport's Select handles only "S", "M" and "G"; with any other value the grid is never
    ''' loaded.
    ''' </summary>
    Private m_ReportType As String
    ''' <summary>
    ''' Path of the grid layout XML for the current view, chosen by LoadDailyGrid or LoadMonthlyGrid
    ''' before LoadLayout applies it.
    ''' </summary>
    Private m_GridLayout As String
    Dim i As Integer
    Private sGrid As String
    ''' <summary>
    ''' Row filter text, rebuilt from scratch on every Filter2 call, so no earlier condition carries
    ''' over.
    ''' </summary>
    Private m_Filter As String
    ''' <summary>
    ''' Stays False until LoadReport finishes, so the rg, rg2 and cboLease handlers ignore the
    ''' selection changes LoadReport makes while setting up.
    ''' </summary>
    Dim bLoaded As Boolean
    ''' <summary>
    ''' Set only when the error checkbox turns on; Filter2 reads it to offer widening to all leases,
    ''' then clears it.
    ''' </summary>
    Dim bCheckChanged As Boolean
    ''' <summary>
    ''' Set when Filter2 shows well rows, which lets this session send without the date check.
    ''' </summary>
    Dim bWellsViewed As Boolean = False
    ''' <summary>
    ''' LoadReport must run before bLoaded is set, or its own changes to rg and cboLease would
    ''' reload the grid through their handlers.
    ''' </summary>
    Private Sub DataViewer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadReport()
        bLoaded = True
    End Sub

    Private Sub btnSendRoute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendRoute.Click
        Dim ZipFilspecs As ArrayList

        ' Sending is gated on the well view. Viewing wells in Filter2 sets bWellsViewed and saves
        ' today as WellPreviewDate, so a view within the last 7 days, in this session or an
        ' earlier one, lets the send through. G reports skip this check, and so do the T and E
        ' sends, which carry no daily rows (nor the leases' equipment flags).
        If bWellsViewed = False And m_ReportType <> "G" And m_ds.Tables("Daily") IsNot Nothing Then
            '-- Wells have not been previewed
            Dim dvWell As DataView = New DataView(m_ds.Tables("Lease"), "EquipDatWellTest=1", "LeaseName", DataViewRowState.CurrentRows)
            ' A preview is required only when some lease is flagged for well tests; with none, the
            ' send goes on.
            If dvWell.Count > 0 Then
                ' A missing setting gives 1/1/2000 and an unreadable one gives 1/2/2000, and both
                ' lie far more than 7 days back, so either one blocks the send.
                sTemp = UserIni.GetString("Settings", "WellPreviewDate", "1/1/2000")
                If IsDate(sTemp) Then
                    dtmWellPreviewDate = CDate(sTemp)
                Else
                    dtmWellPreviewDate = CDate("1/2/2000")
                End If
                Dim i As Integer = Util.NumberOfDaysBetweenDates(dtmWellPreviewDate, dtmNow)
                ' A count of 7 still passes and a count of 8 blocks.
                If i > 7 Then
                    ErrMsg("Data can not be sent until wells have been viewed.  After closing this window, the wells can be viewed by clicking the 'Wells' option button in the upper right of the DataViewer form. Make sure to verify that the status of the well is correct and that the welltest numbers are reasonable. SI wells should not show any production and PR wells should have production greater than 0." _
                           , sApp)
                    Exit Sub
                End If
            End If


        Else

        End If

        ' This uses the same sErrorOrNoData expression as the "only Errors and No Data" filter, so
        ' the rows that block sending are the rows that checkbox shows. G reports check Monthly,
        ' the others with daily rows Daily, and only when bRequireValidation is set.
        If m_ReportType = "G" Then
            Dim dv2 As New DataView(m_ds.Tables("Monthly"), sErrorOrNoData, "", DataViewRowState.CurrentRows)
            ' Error rows block the send only when bRequireValidation is set; otherwise they go out
            ' as they are.
            If dv2.Count > 0 And bRequireValidation Then
                ErrMsg("Data can not be sent until errors and missing data have been corrected", sApp)
                Exit Sub
            End If
        ElseIf m_ds.Tables("Daily") IsNot Nothing Then
            Dim dv2 As New DataView(m_ds.Tables("Daily"), sErrorOrNoData, "", DataViewRowState.CurrentRows)
            If dv2.Count > 0 And bRequireValidation Then
                ErrMsg("Data can not be sent until errors and missing data have been corrected", sApp)
                Exit Sub
            End If
        End If


        ' The zip takes the XML file's base name with a .zip extension and is placed in
        ' sFTPFolder.
        Dim sCompressFilename As String = Util.GetFileNameWithoutExtension(m_XMLFileName) & ".zip"

        ZipFilspecs = New ArrayList

        ' Host, login, port, passive and secure modes come from the shared FTP settings, and the
        ' zip lists just the one report XML file.
        Dim FTPDlgForm As New dfrmFTP
        FTPDlgForm.Title = "Send Data -> " & m_RouteName
        FTPDlgForm.FTPAction_ = FTPAction.Upload
        FTPDlgForm.FTPHostName = sFTPHostname
        FTPDlgForm.FTPUsername = sFTPUsername
        FTPDlgForm.FTPPassword = sFTPPassword
        FTPDlgForm.FTPLocalFilename = ""
        FTPDlgForm.FTPRemoteFilename = ""
        FTPDlgForm.FTPInitialFolder = sFTPDataFolder
        FTPDlgForm.FTPPort = iFTPPort
        FTPDlgForm.FTPPassive = bFTPPassive
        FTPDlgForm.FTPSecure = bFTPSecure
        FTPDlgForm.ZipFile = True
        FTPDlgForm.ZipFileName = sFTPFolder & sCompressFilename
        FTPDlgForm.ZipFilePattern = Nothing
        ZipFilspecs.Add(m_XMLFileName)
        FTPDlgForm.ZipFileSpecs = ZipFilspecs

        ' Only DialogResult.Yes counts as success; every other result reports a failed send.
        r = FTPDlgForm.ShowDialog()
        If r = Windows.Forms.DialogResult.Yes Then
            InfoMsg("Send Data Successful", sApp)
            d(bFTPBackup.ToString)
            ' The backup waits 2 seconds after the upload, and its result in bResult is not
            ' checked here.
            If bFTPBackup Then
                Util.Sleep(2000)
                bResult = FTPBackup(iBackupsToRetain)
            End If
        Else
            ErrMsg("Send Data Failed", sApp)
        End If
        ' Runs after both a success and a failure, so sFTPFolder is pruned on every send that gets
        ' past the checks.
        Util.DeleteOldFiles(14, sFTPFolder)

    End Sub
    Private Sub gvDaily_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvDaily.CustomUnboundColumnData

    End Sub

    ''' <summary>
    ''' Status colors override striping, so "E" rows are red and "N" rows khaki wherever they fall.
    ''' EnableAppearanceEvenRow is turned off when the grid loads, and striping is applied here by
    ''' hand on odd handles, the second, fourth and later data rows. Negative handles, such as group
    ''' rows, are skipped.
    ''' </summary>
    Private Sub gvDaily_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gvDaily.RowStyle
        If e.RowHandle >= 0 Then
            Dim sStatus As String = Util.MNStr(gvDaily.GetRowCellValue(e.RowHandle, "ProcessingStatus"))
            If sStatus = "E" Then
                e.Appearance.BackColor = Color.Red
            ElseIf sStatus = "N" Then
                e.Appearance.BackColor = Color.Khaki
            ElseIf e.RowHandle Mod 2 <> 0 Then
                e.Appearance.Assign(gvDaily.PaintAppearance.EvenRow)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Each of these write-only properties must be set before the form loads, since LoadReport
    ''' reads the fields they fill.
    ''' </summary>
    WriteOnly Property Ds() As DataSet
        Set(ByVal Value As DataSet)
            m_ds = Value
        End Set
    End Property

    WriteOnly Property Title() As String
        Set(ByVal Value As String)
            m_Title = Value
        End Set
    End Property

    WriteOnly Property XMLFileName() As String
        Set(ByVal Value As String)
            m_XMLFileName = Value
        End Set
    End Property

    WriteOnly Property RouteName() As String
        Set(ByVal Value As String)
            m_RouteName = Value
        End Set
    End Property

    WriteOnly Property ReportType() As String
        Set(ByVal Value As String)
            m_ReportType = Value
        End Set
    End Property


    ''' <summary>
    ''' Builds the report again through the main form with the same dates, report type and report-by
    ''' choices, then reloads. bLoaded is already True here, so the rg and cboLease changes
    ''' LoadReport makes also fire their handlers. The new Lease table gets its own ALL rows.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim sError As String = ""
            Dim sFilename As String = ""
            Dim ds As DataSet = Nothing
            Dim sSummaryData As String = ""
            My.Forms.WinPumperPal.prvCreateReport(dtmBegDate, dtmEndDate, sError, sFilename, ds, sSummaryData, m_ReportType, My.Forms.WinPumperPal.cboReportBy.Text, My.Forms.WinPumperPal.cboReportByList.Text)
            m_XMLFileName = sFilename
            m_ds = ds
            LoadReport()
        Catch ex As Exception
            ErrMsg(ex.Message, sApp)
        Finally
            Me.Cursor = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Only the change to checked sets bCheckChanged; unchecking just refilters without the
    ''' all-leases question.
    ''' </summary>
    Private Sub chkOnlyErrorAndNoData_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOnlyErrorAndNoData.CheckedChanged
        If chkOnlyErrorAndNoData.Checked Then
            bCheckChanged = True
        End If
        Filter2()
    End Sub

    ''' <summary>
    ''' Shows the lease picker only for M and G reports. It picks Daily.xml for the lease view or
    ''' Daily2.xml for the well view, filters, restores that layout, then sets grouping and sorting.
    ''' </summary>
    Sub LoadDailyGrid()
        sGrid = "Daily"
        If m_ReportType = "M" Or m_ReportType = "G" Then
            lblLease.Visible = True
            cboLease.Visible = True
        End If
        Me.Text = m_Title
        Select Case rg2.SelectedIndex
            Case 0
                m_GridLayout = sAppFolder & "Daily.xml"
            Case 1
                m_GridLayout = sAppFolder & "Daily2.xml"
        End Select

        If m_ReportType = "G" Then
            Try
                ' For G reports the picker takes the current grid row's PropertyNumber; with no
                ' current row the error is ignored and the picker keeps its value.
                cboLease.EditValue = Daily2BindingSource.Current("PropertyNumber")
            Catch ex As Exception
            End Try
            Try
                Filter2()
            Catch exception As Exception
                ErrMsg(exception.Message, "")
            End Try
        Else
            Filter2()
        End If

        ' The sorting and grouping set below override whatever the layout file restored.
        LoadLayout(m_GridLayout)
        gvDaily.OptionsView.EnableAppearanceEvenRow = False
        colLease.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        gvDaily.BeginSort()
        gvDaily.ClearGrouping()
        ' Only an S report in the well view groups rows, by CentralLeaseName; the G and M cases
        ' add no grouping.
        Select Case m_ReportType
            Case "G", "M"
                Select Case rg2.SelectedIndex
                    Case 0

                    Case 1

                End Select
            Case "S"
                Select Case rg2.SelectedIndex
                    Case 0


                    Case 1
                        gvDaily.Columns("CentralLeaseName").GroupIndex = 0
                End Select

        End Select

        ' Final order is lease, compared by displayed text, then date.
        gvDaily.ClearSorting()
        colLease.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        colDate.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        gvDaily.EndSort()


        gvDaily.OptionsView.ShowFooter = True
    End Sub

    ''' <summary>
    ''' Hides the lease picker, since the Monthly filter has no lease condition, then loads
    ''' Monthly.xml. After refiltering, the binding source moves to the row whose PropertyNumber
    ''' matches the picker, so a G report keeps the lease the user was on.
    ''' </summary>
    Sub LoadMonthlyGrid()
        sGrid = "Monthly"
        lblLease.Visible = False
        cboLease.Visible = False
        Me.Text = m_Title
        m_GridLayout = sAppFolder & "Monthly.xml"

        If m_ReportType = "G" Then
            Try
                cboLease.EditValue = Daily2BindingSource.Current("PropertyNumber")
            Catch ex As Exception
            End Try
        End If
        Try
            Filter2()
        Catch exception As Exception
            ErrMsg(exception.Message, "")
        End Try
        LoadLayout(m_GridLayout)
        gvDaily.OptionsView.EnableAppearanceEvenRow = False
        colLease.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        gvDaily.BeginSort()
        gvDaily.ClearSorting()
        colLease.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        gvDaily.EndSort()


        gvDaily.OptionsView.ShowFooter = False
        Try
            ' Failure to find or position the row is ignored and leaves the binding source where
            ' it is.
            Dim rowPos As Integer = Daily2BindingSource.Find("PropertyNumber", cboLease.EditValue)
            Daily2BindingSource.Position = rowPos
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Index 0 shows the Daily table and index 1 the Monthly table.
    ''' </summary>
    Private Sub rg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rg.SelectedIndexChanged
        If Not bLoaded Then
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            Select Case rg.SelectedIndex
                Case 0
                    LoadDailyGrid()
                Case 1
                    LoadMonthlyGrid()
            End Select
        Catch ex As Exception
            ErrMsg(ex.Message, sApp)
        Finally
            Me.Cursor = Cursors.Default
        End Try


    End Sub


    ''' <summary>
    ''' A missing layout file only raises a message, and the grid keeps its current layout.
    ''' </summary>
    Sub LoadLayout(ByVal sLayout)
        If Util.FileExists(sLayout) Then
            grdDaily.Views(0).RestoreLayoutFromXml(sLayout, DevExpress.Utils.OptionsLayoutBase.FullLayout)
        Else
            ErrMsg("Grid layout file '" & sLayout & "' does not exist", sApp)
        End If
    End Sub

    Private Sub cboLease_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLease.EditValueChanged
        ' Empty values are ignored, as are changes made before loading finishes.
        If Not bLoaded Or Util.IsNothing2(cboLease.EditValue) Then Exit Sub
        Filter2()
    End Sub

    ''' <summary>
    ''' F12 opens the lease picker, and only while the Daily table is shown.
    ''' </summary>
    Private Sub frmDataViewer_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case rg.SelectedIndex
            Case 0
                Select Case e.KeyCode
                    Case Keys.F12
                        cboLease.Focus()
                        cboLease.ShowPopup()
                End Select
            Case 1
        End Select
    End Sub

    ''' <summary>
    ''' For M and G reports, two pseudo leases are added. Their leading spaces in LeaseName sort
    ''' them above real names, and picking either one removes the lease condition in Filter2. The
    ''' first picker list holds "ALL Leases" but not "ALL Wells"; FilterLease shows the wells row in
    ''' the well view.
    ''' </summary>
    Sub LoadReport()
        Try
            ' The T and E sends carry no daily rows to list or show.
            If m_ds.Tables("Daily") Is Nothing Then Me.Text = m_Title : Exit Sub
            If m_ReportType = "M" Or m_ReportType = "G" Then
                Dim LeaseTable As DataTable = m_ds.Tables("Lease")
                Dim row As DataRow = LeaseTable.NewRow
                row("PropertyNumber") = "ALL Leases"
                row("LeaseName") = "  ALL Leases"
                row("SortOrder") = 0
                LeaseTable.Rows.Add(row)

                row = LeaseTable.NewRow
                row("PropertyNumber") = "ALL Wells"
                row("LeaseName") = "  ALL Wells"
                row("SortOrder") = 0
                LeaseTable.Rows.Add(row)
            End If
            ' Matches FilterLease's lease-view filter, since rg2 starts at the lease view.
            dvLease = New DataView(m_ds.Tables("Lease"), "(EquipDatGasMeter=1 OR EquipDatTanks=1 OR EquipDatWaterMeter=1) OR PropertyNumber='ALL Leases'", "LeaseName", DataViewRowState.CurrentRows)
            cboLease.Properties.DataSource = dvLease
            cboLease.EditValue = "ALL Leases"
            Select Case m_ReportType
                Case "S"
                    rg.Visible = False
                    rg.SelectedIndex = 0
                    LoadDailyGrid()
                Case "M"
                    rg.Visible = False
                    rg.SelectedIndex = 0
                    LoadDailyGrid()

                Case "G"
                    rg.Visible = True
                    ' G reports open on the Monthly table; the other reports hide rg and stay on
                    ' Daily.
                    rg.SelectedIndex = 1
                    LoadMonthlyGrid()

            End Select

        Catch ex As Exception
            ErrMsg(ex.Message, sApp)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the controls in a set order. rg picks the table; for M and G daily views, cboLease
    ''' may restrict to one PropertyNumber; rg2 adds the lease or well condition; the checkbox adds
    ''' sErrorOrNoData last. The result is bound as a new DataView sorted by LeaseName.
    ''' </summary>
    Sub Filter2()

        Select Case rg.SelectedIndex
            Case 0
                If m_ReportType = "M" Or m_ReportType = "G" Then
                    If cboLease.EditValue = "ALL Leases" Or cboLease.EditValue = "ALL Wells" Or Util.IsNothing2(cboLease.EditValue) Then
                        m_Filter = ""
                    Else
                        ' The question comes only right after the checkbox turns on while one
                        ' lease is picked. Answering Yes sets the picker to the matching ALL row,
                        ' which re-enters Filter2 through cboLease_EditValueChanged. That nested
                        ' call sees an ALL value, asks nothing and builds the view, and the outer
                        ' call then rebuilds the same view.
                        If bCheckChanged Then
                            If YesNoQuestionMsg("Want to show 'only Errors and No Data' for All leases?", sApp, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                                Select Case rg2.SelectedIndex
                                    Case 0
                                        cboLease.EditValue = "ALL Leases"
                                    Case 1
                                        cboLease.EditValue = "ALL Wells"
                                End Select

                                m_Filter = ""
                            Else
                                ' Doubling quotes keeps a PropertyNumber with an apostrophe inside
                                ' one literal: A'B becomes 'A''B'.
                                m_Filter = "PropertyNumber='" & Replace(cboLease.EditValue, "'", "''") & "'"
                            End If
                        Else
                            m_Filter = "PropertyNumber='" & Replace(cboLease.EditValue, "'", "''") & "'"
                        End If

                    End If
                Else
                    m_Filter = ""
                End If
                bCheckChanged = False
                ' The lease view keeps rows with a gas meter, tank or water meter flag, and rows
                ' with none of the four flags, where NULL counts as 0. A row with GasMeter 0,
                ' Tanks NULL, WaterMeter 0 and WellTest 0 is kept; a row flagged only for WellTest
                ' is dropped.
                Select Case rg2.SelectedIndex
                    Case 0
                        If m_Filter.Length > 0 Then
                            m_Filter &= " AND ((EquipDatGasMeter=1 OR EquipDatTanks=1 OR EquipDatWaterMeter=1) OR ((EquipDatGasMeter=0 OR EquipDatGasMeter IS NULL) AND (EquipDatTanks=0 OR EquipDatTanks IS NULL) AND (EquipDatWaterMeter=0 OR EquipDatWaterMeter IS NULL) AND (EquipDatWellTest=0 OR EquipDatWellTest IS NULL)))"
                        Else
                            m_Filter = "((EquipDatGasMeter=1 OR EquipDatTanks=1 OR EquipDatWaterMeter=1) OR ((EquipDatGasMeter=0 OR EquipDatGasMeter IS NULL) AND (EquipDatTanks=0 OR EquipDatTanks IS NULL) AND (EquipDatWaterMeter=0 OR EquipDatWaterMeter IS NULL) AND (EquipDatWellTest=0 OR EquipDatWellTest IS NULL)))"
                        End If
                    Case 1
                        If m_Filter.Length > 0 Then
                            m_Filter &= " AND EquipDatWellTest=1"
                        Else
                            m_Filter = "EquipDatWellTest=1"
                        End If
                        ' Written each time the daily well view is filtered; this flag and date
                        ' are what the send check reads.
                        bWellsViewed = True
                        UserIni.WriteString("Settings", "WellPreviewDate", dtmNow.Date.ToString("MM/dd/yyyy"))

                End Select
                If chkOnlyErrorAndNoData.Checked Then
                    m_Filter &= IIf(m_Filter.Length > 0, " AND ", "") & sErrorOrNoData
                End If

                Dim dv1 As New DataView(m_ds.Tables("Daily"), m_Filter, "LeaseName", DataViewRowState.CurrentRows)
                Daily2BindingSource.DataSource = dv1
            ' The Monthly table has no lease restriction. Its lease view, unlike the daily one,
            ' drops rows that have no equipment flags.
            Case 1
                bCheckChanged = False
                Select Case rg2.SelectedIndex
                    Case 0
                        m_Filter = "(EquipDatGasMeter=1 OR EquipDatTanks=1 OR EquipDatWaterMeter=1)"
                    Case 1
                        m_Filter = "EquipDatWellTest=1"

                End Select
                If chkOnlyErrorAndNoData.Checked Then
                    m_Filter &= IIf(m_Filter.Length > 0, " AND ", "") & sErrorOrNoData
                End If
                Dim dv1 As New DataView(m_ds.Tables("Monthly"), m_Filter, "LeaseName", DataViewRowState.CurrentRows)
                Daily2BindingSource.DataSource = dv1
        End Select

    End Sub

    ''' <summary>
    ''' Rebuilds the picker list for the daily view: the lease view shows equipment leases plus "ALL
    ''' Leases", the well view shows well-test leases plus "ALL Wells". In the Monthly view the list
    ''' is left unchanged.
    ''' </summary>
    Public Sub FilterLease()
        Dim sFilter As String = ""
        Select Case rg.SelectedIndex
            Case 0
                Select Case rg2.SelectedIndex
                    Case 0
                        sFilter = "(EquipDatGasMeter=1 OR EquipDatTanks=1 OR EquipDatWaterMeter=1) OR PropertyNumber='ALL Leases'"
                    Case 1
                        sFilter = "EquipDatWellTest=1 OR PropertyNumber='ALL Wells'"
                End Select
                dvLease = New DataView(m_ds.Tables("Lease"), sFilter, "LeaseName", DataViewRowState.CurrentRows)
                cboLease.Properties.DataSource = dvLease
            Case 1

        End Select

    End Sub
    Private Sub gvDaily_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvDaily.FocusedRowChanged
        Try

        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try

    End Sub

    ''' <summary>
    ''' In the daily view, the picker list is rebuilt and reset to the matching ALL row before the
    ''' grid reloads, so a lease picked from the other list is not carried over. Setting EditValue
    ''' already refilters through cboLease_EditValueChanged, and LoadDailyGrid then filters again
    ''' with the new layout.
    ''' </summary>
    Private Sub rg2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rg2.SelectedIndexChanged
        If Not bLoaded Then
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            Select Case rg.SelectedIndex
                Case 0
                    FilterLease()
                    Select Case rg2.SelectedIndex
                        Case 0
                            cboLease.EditValue = "ALL Leases"
                        Case 1
                            cboLease.EditValue = "ALL Wells"
                    End Select
                    LoadDailyGrid()
                Case 1
                    LoadMonthlyGrid()
            End Select
        Catch ex As Exception
            ErrMsg(ex.Message, sApp)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
