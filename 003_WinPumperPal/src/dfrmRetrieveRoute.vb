Imports DevExpress.XtraEditors.Controls
Imports WinPumperPal.Msg2
Imports WinPumperPal.Util
Imports DevExpress.XtraEditors

''' <summary>
''' Callers set PumperNo and CompanyName_ before showing the form, because the Load handler reads
''' the backing fields to prefill the inputs.
''' </summary>
Public Class dfrmRetrieveRoute

    Private m_PumperNo As Integer
    Private m_CompanyName As String
    Private m_DatabaseFileSpec As String
    Private m_RetrieveRouteName As String

    Private Sub dfrmRetrieveRoute_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Every INI section except "Settings" is offered as a company, so each company's FTP
        ' details live in a section named after it.
        Dim Sections As ArrayList = UserIni.GetSectionNames
        cboCompanyName.Items.Clear()
        For Each Section As String In Sections
            If Section <> "Settings" Then cboCompanyName.Items.Add(Section)
        Next
        cboCompanyName.Text = m_CompanyName
        ' A pumper number of 0 means "not set" and leaves the box blank rather than showing 0.
        If m_PumperNo = 0 Then
            txtPumperNo.Text = ""
        Else
            txtPumperNo.Text = CStr(m_PumperNo)
        End If
    End Sub

    Private Sub btnRetrieveRoute_Click(sender As Object, e As EventArgs) Handles btnRetrieveRoute.Click

        Dim FTP As New Global.WinPumperPal.dfrmFTP

        Dim RetrieveRouteName1, RetrieveRouteName2 As String, sLocalFileSpec As String

        ' Both inputs are checked before anything is built or saved, so a missing value exits with
        ' no side effects.
        If IsNothing2(cboCompanyName.Text) Then Msg2.ErrMsg("Company Name is required", sApp) : Exit Sub
        If IsNothing2(txtPumperNo.Text) OrElse Not IsNumeric(txtPumperNo.Text) Then Msg2.ErrMsg("Pumper No is required", sApp) : Exit Sub
        ' The company is trimmed and upper-cased and the pumper number padded to four digits, e.g.
        ' " ridge " and 7 give "RIDGE_0007" here and "RIDGE_*_0007.zip" as the remote pattern
        ' below.
        RetrieveRouteName1 = String.Format("{0}_{1:0000}", UCase(cboCompanyName.Text.Trim), CInt(txtPumperNo.Text))
        RetrieveRouteName2 = String.Format("{0}_*_{1:0000}.zip", UCase(cboCompanyName.Text.Trim), CInt(txtPumperNo.Text))
        FTP.Title = "Retrieve Route -> " & RetrieveRouteName1
        ' The checkbox decides between letting the user pick from the matching remote files and
        ' taking the last match directly.
        If cboSelectRouteFromList.Checked Then
            FTP.FTPAction_ = FTPAction.List
        Else
            FTP.FTPAction_ = FTPAction.DownloadLast
        End If
        FTP.FTPHostName = txtHostName.Text
        FTP.FTPUsername = txtUserName.Text
        FTP.FTPPassword = txtPassword.Text
        FTP.FTPLocalFolder = sFTPFolder
        FTP.FTPRemoteListPattern = RetrieveRouteName2
        FTP.FTPInitialFolder = txtSupportFolder.Text
        ' A blank port is written back into the box as 21, so the same value reaches both the FTP
        ' form and the INI file.
        If txtPort.Text.Trim = "" Then txtPort.Text = "21"
        FTP.FTPPort = txtPort.Text
        FTP.FTPPassive = chkPassive.Checked

        FTP.FTPSecure = chkSecure.Checked
        FTP.ZipFile = True
        FTP.ZipUnzipFolder = sFTPFolder
        ' The host check comes after the FTP form is configured but before any INI writes, so a
        ' blank host saves nothing.
        If txtHostName.Text.Trim = "" Then Msg2.ErrMsg("Host name is required for an FTP transfer", sApp) : Exit Sub

        sFTPSupportFolder = txtSupportFolder.Text
        sFTPDataFolder = txtDataFolder.Text

        m_RetrieveRouteName = sFTPFolder & RetrieveRouteName1 & ".sdf"
        ' The INI section is taken from the company part of the route file spec rather than from
        ' the combo text.
        sIniSection = UCase(modMain.GetCompanyName(m_RetrieveRouteName))

        UserIni.WriteString(sIniSection, "FTPHostName", txtHostName.Text)
        UserIni.WriteString(sIniSection, "FTPUsername", txtUserName.Text)
        UserIni.WriteString(sIniSection, "FTPPassword", txtPassword.Text)
        UserIni.WriteString(sIniSection, "FTPSupportFolder", txtSupportFolder.Text)
        UserIni.WriteString(sIniSection, "FTPDataFolder", txtDataFolder.Text)
        UserIni.WriteInteger(sIniSection, "FTPPort", txtPort.Text)
        UserIni.WriteBoolean(sIniSection, "FTPPassive", chkPassive.Checked)
        UserIni.WriteBoolean(sIniSection, "FTPSecure", chkSecure.Checked)

        r = FTP.ShowDialog()
        ' Only a Yes result from the FTP form counts as a successful download; any other result
        ' leaves this form open.
        If r = Windows.Forms.DialogResult.Yes Then
            ' The local copy path is in the data folder, while m_RetrieveRouteName points into the
            ' FTP folder; both are passed to the new process.
            sLocalFileSpec = AddBackSlash(sDataFolder) & RetrieveRouteName1 & ".sdf"
            Dim d As Date = FTP.FTPRemoteFileDate
            Msg2.InfoMsg("Retrieve Route Successful" & vbCrLf & vbCrLf & "Route was sent on " & d.ToString("MM/dd/yy") & " at " & d.ToString("hh:mm tt"), sApp)
            UserIni.WriteString("Settings", "LastRoute", sLocalFileSpec)
            ' Doubled quotes wrap each path in quotation marks so paths containing spaces stay
            ' single arguments.
            Util.Run(sAppFolder & "WinPumperPal.exe", "RetrieveRouteFileSpec=""" & m_RetrieveRouteName & """ RouteFileSpec=""" & sLocalFileSpec & """")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnChangeFTP_Click(sender As Object, e As EventArgs) Handles btnChangeFTP.Click
        grpFTP.Enabled = True
        txtHostName.Focus()
    End Sub

    ''' <summary>
    ''' Loads a company's saved FTP settings into the shared s/i/b variables, defaulting to port 21,
    ''' not passive and not secure, and returns True only when a non-blank host name was stored.
    ''' </summary>
    Public Function GetFTP(ByVal Company As String) As Boolean

        sIniSection = UCase(Company)
        sFTPHostname = UserIni.GetString(sIniSection, "FTPHostName", "")
        sFTPUsername = UserIni.GetString(sIniSection, "FTPUsername", "")
        sFTPPassword = UserIni.GetString(sIniSection, "FTPPassword", "")
        sFTPDataFolder = UserIni.GetString(sIniSection, "FTPDataFolder", "")
        sFTPSupportFolder = UserIni.GetString(sIniSection, "FTPSupportFolder", "")
        iFTPPort = UserIni.GetInteger(sIniSection, "FTPPort", 21)
        bFTPPassive = UserIni.GetBoolean(sIniSection, "FTPPassive", False)
        bFTPSecure = UserIni.GetBoolean(sIniSection, "FTPSecure", False)

        If sFTPHostname.Trim.Length > 0 Then Return True Else Return False

    End Function

    Public WriteOnly Property PumperNo() As Integer
        Set(value As Integer)
            m_PumperNo = value
        End Set
    End Property

    Public WriteOnly Property CompanyName_() As String
        Set(value As String)
            m_CompanyName = value
        End Set
    End Property

    Public WriteOnly Property DatabaseFileSpec() As String
        Set(value As String)
            m_DatabaseFileSpec = value
        End Set
    End Property

    ''' <summary>
    ''' Selecting all the text on focus lets typing replace the old number instead of appending to
    ''' it.
    ''' </summary>
    Private Sub DeveloperExpressTextEditNumeric_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPort.GotFocus, txtPumperNo.GotFocus
        Dim tb As DevExpress.XtraEditors.TextEdit = sender
        If tb.Text Is Nothing Then Exit Sub
        tb.Select(0, tb.Text.Length)
    End Sub

    Private Sub DeveloperExpressTextEditNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPort.KeyPress, txtPumperNo.KeyPress
        ' InStr returns a position greater than zero for digits, minus, period or space, and those
        ' keys pass through.
        If InStr("0123456789-. ", e.KeyChar) Then Exit Sub
        ' Backspace (character code 8) is also allowed so the user can delete; every other key is
        ' swallowed.
        If Asc(e.KeyChar) = 8 Then Exit Sub
        e.Handled = True
    End Sub

    Private Sub DeveloperExpressTextEditNumeric_ParseEditValue(ByVal sender As Object, ByVal e As ConvertEditValueEventArgs) Handles txtPort.ParseEditValue, txtPumperNo.ParseEditValue
        ' An empty entry becomes DBNull so the editor holds no value instead of an empty string.
        If String.IsNullOrEmpty(e.Value.ToString()) Then
            e.Value = DBNull.Value
            e.Handled = True
        ElseIf TypeOf e.Value Is String Then
            Try
                ' A failed conversion is ignored and leaves the typed string as the value.
                e.Value = Convert.ToDecimal(e.Value)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub cboCompanyName_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboCompanyName.SelectedValueChanged
        ' Choosing a company reloads that company's saved FTP settings into the group's fields,
        ' replacing anything typed earlier.
        bResult = GetFTP(cboCompanyName.Text)
        txtHostName.Text = sFTPHostname
        txtUserName.Text = sFTPUsername
        txtPassword.Text = sFTPPassword
        txtSupportFolder.Text = sFTPSupportFolder
        txtDataFolder.Text = sFTPDataFolder
        txtPort.Text = iFTPPort.ToString
        chkPassive.Checked = bFTPPassive
        chkSecure.Checked = bFTPSecure
    End Sub

End Class
