''' <summary>
''' A settings dialog that edits shared global settings and saves them to INI files. On Load it
''' copies the globals into the controls. OK copies the control values back, converts them to the
''' right types and writes them out. Most keys go to UserIni under the section set through
''' CompanyName_. A few go to fixed "Settings" sections in UserIni or AppIni. Cancel closes without
''' saving, and the handlers for the port box limit keystrokes and parse its text.
''' </summary>
Public Class dfrmSettings

    ''' <summary>
    ''' This is the INI section name used for the per-company keys, and it can only be set through
    ''' CompanyName_.
    ''' </summary>
    Private m_CompanyName As String

    Private Sub dfrmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtHostName.Text = sFTPHostname
        txtUserName.Text = sFTPUsername
        txtPassword.Text = sFTPPassword
        txtSupportFolder.Text = sFTPSupportFolder
        txtDataFolder.Text = sFTPDataFolder
        txtPort.Text = iFTPPort.ToString()
        chkPassive.Checked = bFTPPassive
        chkSecure.Checked = bFTPSecure
        chkShowBHPforSubPump.Checked = CBool(bShowBHPForSubPump)
        txtAutoUpdateURL.Text = sAutoUpdateURL
        chkUseOperatorForCompany.Checked = bUseOperatorForCompany
        chkAllowCalcAvgWtrInjRate.Checked = bAllowCalcAvgWtrInjRate
        chkSuppressOilSalesInfo.Checked = bSuppressOilSalesInfo
        iEndDateOffset2.Value = iEndDateOffset
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            sFTPHostname = txtHostName.Text
            sFTPUsername = txtUserName.Text
            sFTPPassword = txtPassword.Text
            sFTPSupportFolder = txtSupportFolder.Text
            sFTPDataFolder = txtDataFolder.Text
            ' CInt rounds "12.6" to 13 but throws on text such as "" or "-", which KeyPress
            ' allows. The Catch then shows the message and the form stays open, with the globals
            ' above already changed and nothing written yet.
            iFTPPort = CInt(txtPort.Text)
            bFTPPassive = chkPassive.Checked
            bFTPSecure = chkSecure.Checked
            iEndDateOffset = Convert.ToInt32(iEndDateOffset2.Value)

            ' sIniSection is shared state, so later code that reads it now sees this company's
            ' section.
            sIniSection = m_CompanyName

            UserIni.WriteString(sIniSection, "FTPHostName", sFTPHostname)
            UserIni.WriteString(sIniSection, "FTPUsername", sFTPUsername)
            UserIni.WriteString(sIniSection, "FTPPassword", sFTPPassword)
            UserIni.WriteString(sIniSection, "FTPSupportFolder", sFTPSupportFolder)
            UserIni.WriteString(sIniSection, "FTPDataFolder", sFTPDataFolder)
            UserIni.WriteInteger(sIniSection, "FTPPort", iFTPPort)
            UserIni.WriteBoolean(sIniSection, "FTPPassive", bFTPPassive)
            UserIni.WriteBoolean(sIniSection, "FTPSecure", bFTPSecure)

            bShowBHPForSubPump = chkShowBHPforSubPump.Checked
            sAutoUpdateURL = txtAutoUpdateURL.Text
            bUseOperatorForCompany = chkUseOperatorForCompany.Checked
            bAllowCalcAvgWtrInjRate = chkAllowCalcAvgWtrInjRate.Checked
            bSuppressOilSalesInfo = chkSuppressOilSalesInfo.Checked

            ' ShowBHPForSubPump, AutoUpdateURL and EndDateOffset use the fixed "Settings" section
            ' rather than the company section, so they apply to every company.
            UserIni.WriteBoolean("Settings", "ShowBHPForSubPump", CBool(bShowBHPForSubPump))
            AppIni.WriteString("Settings", "AutoUpdateURL", sAutoUpdateURL)
            UserIni.WriteBoolean(sIniSection, "UseOperatorForCompany", bUseOperatorForCompany)
            UserIni.WriteBoolean(sIniSection, "AllowCalcAvgWtrInjRate", bAllowCalcAvgWtrInjRate)
            UserIni.WriteBoolean(sIniSection, "SuppressOilSalesInfo", bSuppressOilSalesInfo)
            AppIni.WriteInteger("Settings", "EndDateOffset", iEndDateOffset)

            ' This is reached only if every conversion and write succeeds; any earlier exception
            ' skips the close.
            Me.Close()
        Catch ex As Exception
            Call ErrMsg(ex.Message, sApp)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub DeveloperExpressTextEditNumeric_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtPort.GotFocus
        Dim TextEdit As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        ' The Nothing check avoids reading Length on a null Text. Selecting everything lets the
        ' next keystroke replace the whole port.
        If TextEdit.Text Is Nothing Then
        Else
            TextEdit.Select(0, TextEdit.Text.Length)
        End If
    End Sub

    Private Sub DeveloperExpressTextEditNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPort.KeyPress
        ' InStr returns the character's position, and any non-zero position counts as True, so
        ' digits, minus, dot and space pass through.
        If InStr("0123456789-. ", e.KeyChar) Then Exit Sub
        ' Code 8 is backspace. Any other key is swallowed by setting Handled.
        If Asc(e.KeyChar) = 8 Then Exit Sub
        e.Handled = True
    End Sub

    Private Sub DeveloperExpressTextEditNumeric_ParseEditValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ConvertEditValueEventArgs) Handles txtPort.ParseEditValue
        ' check for empty string
        If String.IsNullOrEmpty(e.Value.ToString()) Then
            ' Empty text becomes DBNull, so the editor holds a null value instead of an empty
            ' string.
            e.Value = DBNull.Value
            ' mark value as processed
            e.Handled = True
        Else
            If TypeOf e.Value Is String Then
                Try
                    ' If the conversion fails, the value stays as the original string.
                    e.Value = Convert.ToDecimal(e.Value)
                Catch ex As Exception
                    ' do not process the error
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is write-only and supplies the section name that OK saves under.
    ''' </summary>
    Public WriteOnly Property CompanyName_() As String
        Set(ByVal Value As String)
            m_CompanyName = Value
        End Set
    End Property
End Class
