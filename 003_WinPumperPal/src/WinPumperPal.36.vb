Imports WinPumperPal_DataAccessPkg

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region "Pumper, company and contacts"

    ''' <summary>
    ''' The route's pumper number, from the current Pumper row; 0 when the route has no pumper.
    ''' </summary>
    Private Function prvGetCurrentPumperNo() As Integer
        If m_bsPumper.Current Is Nothing Then Return 0
        Return MNInt(m_bsPumper.Current("PumperNo"))
    End Function

    ''' <summary>
    ''' Returns Nothing when the route has no company row.
    ''' </summary>
    Private Function prvGetCurrentCompanyRow() As DSWinPumperPal.CompanyRow
        If m_bsCompany.Current Is Nothing Then Return Nothing
        Return CType(CType(m_bsCompany.Current, DataRowView).Row, DSWinPumperPal.CompanyRow)
    End Function

    ''' <summary>
    ''' A new contact of the route's company, numbered after the highest one. It is written by Save.
    ''' </summary>
    Private Sub prvAddContact()
        Dim iPumperNo As Integer = MNInt(m_dsWinPumperPal.Contact.Compute("MAX(PumperNo)", "")) + 1
        Dim drCompany As DSWinPumperPal.CompanyRow = prvGetCurrentCompanyRow()
        m_bsContact.AddNew()
        ' Mono's BindingSource leaves Current where it was; the new row is the list's last one.
        m_bsContact.Position = m_bsContact.Count - 1
        m_bsContact.Current("PumperNo") = iPumperNo
        m_bsContact.Current("IsActive") = True
        If drCompany IsNot Nothing Then m_bsContact.Current("CompanyName") = drCompany("CompanyName")
    End Sub

    Private Sub prvDeleteContact()
        If m_bsContact.Current Is Nothing Then Exit Sub
        If YesNoQuestionMsg("Are you sure you want to delete this Contact?", sApp, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            m_bsContact.RemoveCurrent()
            prvSaveContact()
        End If
    End Sub

#End Region

#Region "Routes"

    ''' <summary>
    ''' dfrmCreateRoute builds the route file from the schema script; its Company and Pumper rows
    ''' are then added from the dialog and it becomes LastRoute. While the window loads (Create
    ''' chosen at the start) the window goes on with it; from the menu the program starts again on
    ''' it, as Change Route does.
    ''' </summary>
    Private Sub prvCreateRoute()
        Dim dfrm As New dfrmCreateRoute
        If dfrm.ShowDialog() <> DialogResult.OK OrElse dfrm.IsError OrElse IsNothing2(dfrm.DatabaseFileSpec) Then Exit Sub

        Dim sRouteFileSpec As String = dfrm.DatabaseFileSpec
        Dim sRouteConnString As String = "Data Source=" & sRouteFileSpec

        Dim taCompany As New DSWinPumperPalTableAdapters.CompanyTableAdapter
        Dim dtCompany As New DSWinPumperPal.CompanyDataTable
        taCompany.Connection.ConnectionString = sRouteConnString
        taCompany.Fill(dtCompany)
        If dtCompany.FindByCompanyNo(dfrm.GetCompanyNumber) Is Nothing Then
            Dim drCompany As DSWinPumperPal.CompanyRow = dtCompany.NewCompanyRow
            drCompany("CompanyNo") = dfrm.GetCompanyNumber
            drCompany("CompanyName") = dfrm.GetCompanyName.Trim
            dtCompany.AddCompanyRow(drCompany)
            taCompany.Update(dtCompany)
        End If

        Dim taPumper As New DSWinPumperPalTableAdapters.PumperTableAdapter
        Dim dtPumper As New DSWinPumperPal.PumperDataTable
        taPumper.Connection.ConnectionString = sRouteConnString
        taPumper.Fill(dtPumper)
        If dtPumper.FindByPumperNo(dfrm.GetPumperNumber) Is Nothing Then
            Dim drPumper As DSWinPumperPal.PumperRow = dtPumper.NewPumperRow
            drPumper("PumperNo") = dfrm.GetPumperNumber
            drPumper("PumperName") = dfrm.GetPumperName.Trim
            drPumper("Company") = dfrm.GetCompanyName.Trim
            dtPumper.AddPumperRow(drPumper)
            taPumper.Update(dtPumper)
        End If

        UserIni.WriteString("Settings", "LastRoute", sRouteFileSpec)
        If bLoaded Then
            Util.Run(sAppFolder & "WinPumperPal.exe", "ChangeRoute")
            Application.Exit()
        Else
            sLastRoute = sRouteFileSpec
            sDataFileSpec = sRouteFileSpec
            m_sDataFileSpec = sRouteFileSpec
            sConnString = sRouteConnString
            sIniSection = UCase(GetCompanyName(sRouteFileSpec))
            bDB = True
            CheckLookup(sConnString)
        End If
    End Sub

    ''' <summary>
    ''' Zips the route as COMPANY_yyMMdd_NNNN.zip, the name Retrieve Route looks for, and uploads it
    ''' to the FTP support folder. True when the upload succeeded.
    ''' </summary>
    Public Function prvSendRoute() As Boolean
        Dim sRoute As String = GetFileNameWithoutExtension(sLastRoute)
        Dim dlg As New dfrmFTP

        dlg.Title = "Send Route -> " & sRoute
        dlg.FTPAction_ = FTPAction.Upload
        dlg.FTPHostName = sFTPHostname
        dlg.FTPUsername = sFTPUsername
        dlg.FTPPassword = sFTPPassword
        dlg.FTPInitialFolder = sFTPSupportFolder
        dlg.FTPPort = iFTPPort
        dlg.FTPPassive = bFTPPassive
        dlg.FTPSecure = bFTPSecure
        dlg.ZipFile = True
        dlg.ZipFileName = sFTPFolder & Mid(sRoute, 1, sRoute.Length - 5) & Format(Now, "_yyMMdd_") & Mid(sRoute, sRoute.Length - 3) & ".zip"
        dlg.ZipFilePattern = sLastRoute
        Return dlg.ShowDialog() = DialogResult.Yes
    End Function

    ''' <summary>
    ''' dfrmRetrieveRoute, opened on the route's company and pumper number, downloads the newest
    ''' route sent for them and starts the program again on it.
    ''' </summary>
    Private Sub prvRetrieveRoute()
        Dim dfrm As New dfrmRetrieveRoute
        dfrm.CompanyName_ = sIniSection
        dfrm.PumperNo = prvGetCurrentPumperNo()
        dfrm.DatabaseFileSpec = m_sDataFileSpec
        If dfrm.ShowDialog() = DialogResult.OK Then Application.Exit()
    End Sub

#End Region

End Class
