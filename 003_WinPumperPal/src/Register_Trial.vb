Imports OneWayX

''' <summary>
''' The caller does not decide whether this dialog appears. CheckRegistration reads the stored
''' license state and then hides the form, shows it modally, or exits the application. It hides
''' rather than closes: closing a form never shown disposes it, and Change Registration shows the
''' instance that was checked.
''' </summary>
Public Class Register_Trial
#Region "Variable Declaration"
    ''' <summary>
    ''' Reused for the results of GetData, SetData and Register, in that order of use.
    ''' </summary>
    Dim bSuccess As Boolean
    Dim sAppID As String
    Dim iTrialPeriod As Integer
    Dim iAppStatus As Integer
    Dim iWarningDays As Integer
    Dim iResult As Integer
    Dim sURL As String
    ''' <summary>
    ''' Track whether each text box is non-empty, so Register is enabled only when both are filled.
    ''' </summary>
    Dim bLicenseName As Boolean
    Dim bLicenseKey As Boolean
    Dim sFormText As String
    ''' <summary>
    ''' A single instance serves CheckRegistration and Register, so the AppStatus read in Register
    ''' comes from the same object that just ran ApplySerial.
    ''' </summary>
    Dim ow As New OneWayX.OneWay
    Dim currentAppStatus As OneWayX.TxAppStatus
    Dim iAppDaysLeft As Integer
    ''' <summary>
    ''' Compared against sAppID to tell the trial ID apart from an ID built from a license name.
    ''' </summary>
    Dim sTrialAppID As String
    ' Set where an exit is chosen: Application.Exit ends no message loop before Main starts one,
    ' so Main reads this after CheckRegistration and ends the start.
    Public bExit As Boolean

#End Region

    Public Sub CheckRegistration()

        ' Setting Text raises the TextChanged handlers, so a saved name and key enable Register
        ' before the dialog can appear.
        txtLicenseName.Text = sLicenseName
        txtLicenseKey.Text = sLicenseKey

        sFormText = "PumperPal Trial"
        sTrialAppID = "PumperPal-5333"

        ' A blank or all-space name selects the trial ID.
        If sLicenseName.Trim.Length = 0 Then
            sAppID = sTrialAppID
        Else
            sAppID = BuildAppIDFromLicenseName(sLicenseName)

        End If
        ' The trial lasts 60 days, and a warning appears once 15 or fewer days remain.
        iTrialPeriod = 60
        iWarningDays = 15
        sURL = "http://registration.example/register_page.htm"
        Me.Text = sFormText
        ' When GetData fails, the user sees an error, bExit is set and ShowDialog is never
        ' reached.
        bSuccess = ow.GetData(sAppID)
        If bSuccess Then
            currentAppStatus = ow.AppStatus
            Debug.Print(Now.ToString & " - " & currentAppStatus.ToString)
            Select Case currentAppStatus

                Case OneWayX.TxAppStatus.txRegistered
                    sLicenseStatus = "Registered"
                    Me.Hide()

                ' Try is turned off so the dialog cannot be dismissed with it. The user must
                ' register, buy or exit.
                Case OneWayX.TxAppStatus.txRegisteredExpired
                    sLicenseStatus = "Registration Expired. Please contact Evlaria Engineering at 555-0100 to register."

                    lblStatus.Text = sLicenseStatus
                    btnTry.Enabled = False
                    Me.ShowDialog()

                Case OneWayX.TxAppStatus.txRegisteredTimeLimited
                    iAppDaysLeft = ow.AppDaysLeft
                    sLicenseStatus = "Registered Time Limited - " & Trim(iAppDaysLeft.ToString) & " days remaining"


                Case OneWayX.TxAppStatus.txTrailExpired
                    lblStatus.Text = "There are 0 days remaining in your trial. Please contact Evlaria Engineering at 555-0100 to register."
                    btnTry.Enabled = False
                    Me.ShowDialog()

                Case OneWayX.TxAppStatus.txTrial
                    ' Under a per-name ID, a trial status is not treated as a trial. The saved key
                    ' is applied again without showing the dialog; when Register refuses it, the
                    ' dialog is shown without Try.
                    If sAppID = sTrialAppID Then
                        iAppDaysLeft = ow.AppDaysLeft
                        sLicenseStatus = "Trial - " & Trim(iAppDaysLeft.ToString) & " days remaining"

                        ' For example, with 20 days left the form is hidden silently; with 15 days
                        ' left the warning is shown.
                        If iAppDaysLeft <= iWarningDays Then
                            lblStatus.Text = "There are " & Trim(iAppDaysLeft.ToString) & " days remaining in your trial period"
                            Me.ShowDialog()
                        Else
                            Me.Hide()
                        End If
                    Else
                        bSuccess = Register(sLicenseName, sLicenseKey)

                        If bSuccess Then
                            Me.Hide()
                        Else
                            btnTry.Enabled = False
                            Me.ShowDialog()
                        End If

                    End If

                ' For the trial ID, SetData starts a trial of iTrialPeriod days; if that fails,
                ' the dialog is shown without Try. For a per-name ID, the saved key is applied
                ' again.
                Case OneWayX.TxAppStatus.txNoData
                    If sAppID = sTrialAppID Then
                        bSuccess = ow.SetData(sAppID, OneWayX.TxAppStatus.txTrial, iTrialPeriod)

                        If bSuccess Then

                        Else

                            lblStatus.Text = "An Error occurred setting up the trial. Please contact Evlaria Engineering at 555-0100"
                            btnTry.Enabled = False
                            Me.ShowDialog()

                        End If
                    Else
                        bSuccess = Register(sLicenseName, sLicenseKey)

                        If bSuccess Then
                            Me.Hide()
                        Else
                            btnTry.Enabled = False
                            Me.ShowDialog()
                        End If

                    End If

            End Select
        Else
            MessageBox.Show("An Error occurred checking registration", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            bExit = True
            Application.Exit()
        End If

    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                  Handles btnExit.Click

        bExit = True
        Application.Exit()

    End Sub
    ''' <summary>
    ''' Close ends ShowDialog, and a form shown modally is hidden rather than disposed, so
    ''' CheckRegistration can show it again later.
    ''' </summary>
    Private Sub btnTry_Click(ByVal sender As System.Object, _
                   ByVal e As System.EventArgs) _
           Handles btnTry.Click

        Me.Close()


    End Sub
    ''' <summary>
    ''' The locals share names with the shared license values, so those values change only through
    ''' Register when it succeeds. The dialog stays open after a failure, with Register's error
    ''' message shown.
    ''' </summary>
    Private Sub btnRegister_Click(ByVal sender As System.Object, _
                       ByVal e As System.EventArgs) _
               Handles btnRegister.Click
        Dim sLicenseKey As String
        Dim sLicenseName As String
        Dim b As Boolean

        sLicenseKey = txtLicenseKey.Text.Trim & ""
        sLicenseName = txtLicenseName.Text.Trim & ""

        b = Register(sLicenseName, sLicenseKey)
        If b Then
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' The function name holds the result. It rebuilds sAppID from the name, and then ApplySerial
    ''' decides success. Only on success are the name and key saved and the status text remapped
    ''' from AppStatus.
    ''' </summary>
    Public Function Register(ByVal sLicenseName2 As String, ByVal sLicenseKey2 As String) As Boolean
        sAppID = BuildAppIDFromLicenseName(sLicenseName2)
        Register = ow.ApplySerial(sAppID, sLicenseKey2)

        If Register Then
            MessageBox.Show("Registration successful", "", MessageBoxButtons.OK, MessageBoxIcon.Information)

            UserIni.WriteString("Settings", "LicenseName", sLicenseName2)
            UserIni.WriteString("Settings", "LicenseKey", sLicenseKey2)

            sLicenseName = sLicenseName2
            sLicenseKey = sLicenseKey2


            ' For example, a trial status with 20 days left gives "Trial - 20 days remaining", and
            ' any status not listed gives "Unknown".
            Select Case ow.AppStatus

                Case OneWayX.TxAppStatus.txCustomA
                    sLicenseStatus = "Registered - Custom A"
                Case OneWayX.TxAppStatus.txCustomB
                    sLicenseStatus = "Registered - Custom B"
                Case OneWayX.TxAppStatus.txNoData
                    sLicenseStatus = "No Data"
                Case OneWayX.TxAppStatus.txRegistered
                    sLicenseStatus = "Registered"
                Case OneWayX.TxAppStatus.txRegisteredTimeLimited
                    iAppDaysLeft = ow.AppDaysLeft
                    sLicenseStatus = "Registered Time Limited - " & Trim(iAppDaysLeft.ToString) & " days remaining"
                Case OneWayX.TxAppStatus.txTrailExpired
                    sLicenseStatus = "Trial Expired"
                Case OneWayX.TxAppStatus.txTrial
                    iAppDaysLeft = ow.AppDaysLeft
                    sLicenseStatus = "Trial - " & Trim(iAppDaysLeft.ToString) & " days remaining"
                Case Else
                    sLicenseStatus = "Unknown"
            End Select
        Else
            MessageBox.Show("Registration failed, Name and/or Key invalid", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Return Register

    End Function
    ''' <summary>
    ''' Also sets the sAppID field. A trimmed name of two or more characters gains the suffix, so "
    ''' Plant7 " becomes "Plant7-PumperPal-5333"; a name of one character or none yields an empty
    ''' string.
    ''' </summary>
    Public Function BuildAppIDFromLicenseName(ByVal LicenseName As String) As String
        Dim sTmp As String
        sTmp = LicenseName.Trim
        If sTmp.Length > 1 Then
            sAppID = sTmp & "-PumperPal-5333"
        Else
            sAppID = ""
        End If
        Return sAppID
    End Function
    ''' <summary>
    ''' sURL is assigned in CheckRegistration, and Process.Start passes it to the system's default
    ''' handler.
    ''' </summary>
    Private Sub btnBuy_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                         Handles btnBuy.Click


        OpenURL(sURL)
    End Sub

    Private Sub OpenURL(ByVal URL As String)
        System.Diagnostics.Process.Start(URL)
    End Sub
    ''' <summary>
    ''' Length is measured without trimming, so a key made only of spaces still counts as entered.
    ''' The same check runs in txtLicenseName_TextChanged.
    ''' </summary>
    Private Sub txtLicenseKey_TextChanged(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                       Handles txtLicenseKey.TextChanged
        If txtLicenseKey.Text.Length > 0 Then
            bLicenseKey = True
        Else
            bLicenseKey = False
        End If

        If bLicenseName And bLicenseKey Then
            btnRegister.Enabled = True
        Else
            btnRegister.Enabled = False
        End If
    End Sub
    Private Sub txtLicenseName_TextChanged(ByVal sender As System.Object, _
                                                     ByVal e As System.EventArgs) _
                                             Handles txtLicenseName.TextChanged

        If txtLicenseName.Text.Length > 0 Then
            bLicenseName = True
        Else
            bLicenseName = False
        End If

        If bLicenseName And bLicenseKey Then
            btnRegister.Enabled = True
        Else
            btnRegister.Enabled = False
        End If

    End Sub
    Private Sub Register_Load(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                      Handles Me.Load

    End Sub
End Class
