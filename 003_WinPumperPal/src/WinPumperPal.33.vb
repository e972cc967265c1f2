Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region "Load and save"

    ''' <summary>
    ''' Sets up what the designer can not: the date range ends on the working day (dtmNow, which
    ''' follows TestDate and EndDateOffset) and starts 6 days earlier; the leases list in their
    ''' sort order and the days newest first (Next moves to the previous position); and the
    ''' validation icons that lblValidation shows by key are drawn.
    ''' </summary>
    Private Sub prvInitializedControls()
        m_dtpEndDate.Value = dtmNow
        m_dtpBeginDate.Value = DateAdd(DateInterval.Day, -6, dtmNow)
        ' The report dates start where their own checks accept them: no later than the working
        ' day, and a month that is complete.
        dtpReportEndDate.Value = dtmNow
        dtpReportBeginDate.Value = dtmNow
        dtpReportMonth.Value = GetPrevMonth(dtmNow)

        m_bsLeaseSummary.Sort = "SortOrder,LeaseName"
        m_bsDailySummary.Sort = "Date DESC"
        m_bsDailyWellTest.Sort = "Date DESC"
        m_bsDailyStatus.Sort = "Date DESC"

        If Not imlValidation.Images.ContainsKey("check2.ico") Then
            imlValidation.Images.Add("check2.ico", prvValidationImage(True))
            imlValidation.Images.Add("error.ico", prvValidationImage(False))
        End If
    End Sub

    ''' <summary>
    ''' A plain 16x16 image: a green check mark, or a red cross for an error.
    ''' </summary>
    Private Function prvValidationImage(ByVal bValid As Boolean) As Bitmap
        Dim bmp As New Bitmap(16, 16)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            If bValid Then
                Using pen As New Pen(Color.Green, 3)
                    g.DrawLines(pen, New Point() {New Point(2, 8), New Point(6, 12), New Point(14, 3)})
                End Using
            Else
                Using pen As New Pen(Color.Red, 3)
                    g.DrawLine(pen, 3, 3, 13, 13)
                    g.DrawLine(pen, 13, 3, 3, 13)
                End Using
            End If
        End Using
        Return bmp
    End Function

    ''' <summary>
    ''' Loads the route: every lease (m_dtLease), the leases or wells listed in the selector, the
    ''' company, pumper, contacts, lookups and settings. The sections load their own tables again
    ''' when they are next selected.
    ''' </summary>
    Private Sub prvLoadAll()
        prvClearData()
        m_dtLease = New DSWinPumperPal.LeaseDataTable
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.LeaseTableAdapter
            ta.Connection.ConnectionString = sConnString
            ta.Fill(m_dtLease)

            ' A caption of "Leases" on the switch button means wells are listed now.
            If btnLeasesOrWells.Text = "Leases" Then
                prvLoadLeasesOrWells(LeaseLoadOptions.Wells)
            Else
                prvLoadLeasesOrWells(LeaseLoadOptions.Leases)
            End If
            prvLoadCompany(m_dsWinPumperPal.Company)
            prvLoadPumper(m_dsWinPumperPal.Pumper)
            prvLoadContact(m_dsWinPumperPal.Contact)
            prvLoadLookup(m_dsWinPumperPal.Lookup)
            prvLoadSettings(m_dsWinPumperPal.Settings)
            prvLoadLookupTables()
        End If
    End Sub

    ''' <summary>
    ''' Writes every pending change of the route: the daily tables and the equipment (they hold the
    ''' current lease's rows, so only when there is a lease), the leases, the pumper (with the route
    ''' notes), the company and its contacts.
    ''' </summary>
    Private Sub prvSaveAll()
        If bDB Then
            If m_sPropertyNumber IsNot Nothing Then
                prvSaveDailyTables()
                prvSaveEquipmentTables(False)
                prvSaveEquipmentPumpingUnit(False)
                prvSaveEquipmentPlunger(False)
                prvSaveEquipmentCompressor(False)
                prvSaveEquipmentSubPump(False)
                prvSaveEquipmentWell(False)
                prvSaveEquipmentOther(False)
            End If
            prvSaveLease()
            prvSavePumper()
            prvSaveCompany()
            prvSaveContact()
        End If
    End Sub

    Private Sub prvSavePumper()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.PumperTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_bsPumper.EndEdit()
            ta.Update(m_dsWinPumperPal.Pumper)
        End If
    End Sub

    Private Sub prvSaveCompany()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.CompanyTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_bsCompany.EndEdit()
            ta.Update(m_dsWinPumperPal.Company)
        End If
    End Sub

    Private Sub prvSaveContact()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.ContactTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_bsContact.EndEdit()
            ta.Update(m_dsWinPumperPal.Contact)
        End If
    End Sub

#End Region

#Region "Leases or wells"

    ''' <summary>
    ''' Lists leases or wells in the lease selector. The INA options also list the inactive ones
    ''' (status INA, TA, PA or SD). sLeasePropertyNumber limits wells to those of one lease
    ''' (their CentralLease). sPropertyNumber, when listed, becomes the current one. Returns False,
    ''' and keeps the list as it was, when nothing fits.
    ''' </summary>
    Private Function prvLoadLeasesOrWells(ByVal LoadOption As LeaseLoadOptions, Optional ByVal sLeasePropertyNumber As String = "", _
                                          Optional ByVal sPropertyNumber As String = "") As Boolean
        Dim sWhere As String
        Dim sActive As String = "((Status NOT IN ('INA','TA','PA','SD')) OR (Status IS NULL))"
        Dim sLeases As String = "(IsLease = 1 OR IsWell = 0 OR IsWell IS NULL)"
        Dim dt As New DSWinPumperPal.LeaseDataTable
        Dim i As Integer

        If Not bDB Then Return False
        Select Case LoadOption
            Case LeaseLoadOptions.Leases
                sWhere = sLeases & " AND " & sActive
            Case LeaseLoadOptions.LeasesWithINA
                sWhere = sLeases
            Case LeaseLoadOptions.Wells
                sWhere = "IsWell = 1 AND " & sActive
            Case LeaseLoadOptions.WellsWithINA
                sWhere = "IsWell = 1"
            Case Else
                sWhere = "1 = 1"
        End Select
        prvLoadLeaseWhere(dt, sWhere)
        If Not IsNothing2(sLeasePropertyNumber) Then
            For i = dt.Rows.Count - 1 To 0 Step -1
                If MNStr(dt.Rows(i)("CentralLease")) <> sLeasePropertyNumber Then dt.Rows.RemoveAt(i)
            Next
        End If
        If dt.Rows.Count = 0 Then Return False

        m_dsWinPumperPal.Lease.Clear()
        m_dsWinPumperPal.Lease.Merge(dt)
        If Not IsNothing2(sPropertyNumber) Then
            i = m_bsLeaseSummary.Find("PropertyNumber", sPropertyNumber)
            If i >= 0 Then m_bsLeaseSummary.Position = i
        End If
        Return True
    End Function

    ''' <summary>
    ''' The Leases/Wells switch and the All Wells button are offered only when the route has wells.
    ''' </summary>
    Private Sub prvBtnLeasesOrWellsEnable()
        Dim bWells As Boolean = m_dtLease IsNot Nothing AndAlso m_dtLease.Select("IsWell = True").Length > 0
        btnLeasesOrWells.Enabled = bWells
        btnAllWells.Enabled = bWells
    End Sub

    ''' <summary>
    ''' Choosing a lease in the selector makes it the current lease row, then runs the selection
    ''' change for the tab in use. Pending edits of the previous lease are saved first.
    ''' </summary>
    Private Sub cboLeaseSummary_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLeaseSummary.EditValueChanged
        Try
            Dim sPropertyNumber As String = prvGetSelectedLeaseValue()
            If sPropertyNumber Is Nothing Then Exit Sub
            If bLoaded Then prvSaveAll()
            m_bsLeaseSummary.Position = m_bsLeaseSummary.Find("PropertyNumber", sPropertyNumber)
            m_sPropertyNumber = sPropertyNumber
            m_sLeaseName = m_bsLeaseSummary.Current("LeaseName") & ""
            m_sProdMethLT = MNStr(m_bsLeaseSummary.Current("ProducingMethod"))
            If bLoaded Then LeaseSummary_SelectedIndexChanged()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

#End Region

#Region "Main tabs"

    ''' <summary>
    ''' Shows the date range and loads the daily summary of the current lease, as
    ''' LeaseSummary_SelectedIndexChanged does when the lease changes on this tab.
    ''' </summary>
    Private Sub prvDailySelected()
        m_dtpBeginDate.Visible = True
        m_dtpEndDate.Visible = True
        m_lbBeginDate.Visible = True
        m_lbEndDate.Visible = True
        m_bIsDailyMenuActive = True

        prvClearDaily()
        prvLoadDailySummary()
        If Not bTabChanged1stActive Then
            prvDailySummary_SelectionChanged()
        End If
        bTabChanged1stActive = False
        prvSetStartControlForDailyTab()
    End Sub

    ''' <summary>
    ''' Puts the focus on the first entry field of the selected daily sub-tab.
    ''' </summary>
    Private Sub prvSetStartControlForDailyTab()
        Dim tp As DevExpress.XtraTab.XtraTabPage = m_tbDaily.SelectedTabPage
        If tp IsNot Nothing AndAlso tp.PageEnabled Then
            tp.SelectNextControl(tp, True, True, True, True)
        End If
    End Sub

    Private Sub prvPumperSelected()
        If Not m_bIsPumperInitialized Then
            prvLoadPumper(m_dsWinPumperPal.Pumper)
            m_bIsPumperInitialized = True
        End If
    End Sub

    Private Sub prvPumperDeselected()
        prvSavePumper()
    End Sub

    Private Sub prvCompanySelected()
        If Not m_bIsCompanyInitialized Then
            prvLoadCompany(m_dsWinPumperPal.Company)
            prvLoadContact(m_dsWinPumperPal.Contact)
            m_bIsCompanyInitialized = True
        End If
    End Sub

    Private Sub prvCompanyDeselected()
        prvSaveCompany()
        prvSaveContact()
    End Sub

#End Region

End Class
