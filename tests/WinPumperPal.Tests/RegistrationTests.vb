Imports System.Windows.Forms
Imports OneWayX

' The licence check of every start (Sub Main, Register_Trial.CheckRegistration, the OneWayX record) and
' the Change Registration dialog. Each test keeps the trial record in a folder of its own
' (XDG_CONFIG_HOME, where Mono finds ApplicationData); .ci/run gives the run a HOME of its own, which
' holds the user folder.
Public Class RegistrationTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own folder, deleted recursively in Dispose. It holds the trial record
    ''' under "config" and, in the first test, a home for the started program.
    ''' </summary>
    Private ReadOnly m_sFolder As String = Path.Combine(Path.GetTempPath(), "reg-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The value from before the test is kept so Dispose can restore it, leaving later tests with
    ''' the XDG_CONFIG_HOME they started with.
    ''' </summary>
    Private ReadOnly m_sConfigPrev As String = Environment.GetEnvironmentVariable("XDG_CONFIG_HOME")

    Public Sub New()
        Directory.CreateDirectory(m_sFolder)
        ' Setting the variable in this process as well makes the OneWay reads and the dialogs run
        ' here use this test's trial record.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(m_sFolder, "config"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", m_sConfigPrev)
        Directory.Delete(m_sFolder, True)
    End Sub

    <Fact>
    Public Sub FirstStart_BeginsASixtyDayTrial_AndGoesOn()
        ' The program itself, restarted as its own restarts are (SkipSplash). A route is named, so the
        ' debug log shows when the start has gone on past the check.
        Dim sUser As String = Path.Combine(m_sFolder, "home", "PumperPal")
        ' The program's user folder is HOME/PumperPal. Both ini files must exist there before the
        ' start reads them.
        Directory.CreateDirectory(sUser)
        File.WriteAllText(Path.Combine(sUser, "PumperPal.ini"), "[Settings]" & vbLf & "Debug=1" & vbLf)
        File.WriteAllText(Path.Combine(sUser, "PumperPalUser.ini"), "[Settings]" & vbLf & "LastRoute=" & Path.Combine(sUser, "ACME_0001.sdf") & vbLf)

        ' RunUntil polls the debug log for "Data Source=" for up to 90 seconds and then kills the
        ' process. The text appearing is taken as the start having passed the licence check.
        Assert.True(RunUntil(Path.Combine(m_sFolder, "home"), Path.Combine(m_sFolder, "config"), "SkipSplash", Path.Combine(sUser, "PumperPalDebug.log"), "Data Source="), "the start did not go on past the licence check")

        ' Reading the record in this process, under the same XDG_CONFIG_HOME, shows that the first
        ' start wrote a trial with all 60 days left.
        Dim ow As New OneWay
        Assert.True(ow.GetData(TrialAppID))
        Assert.Equal(TxAppStatus.txTrial, ow.AppStatus)
        Assert.Equal(60, ow.AppDaysLeft)
    End Sub

    <Fact>
    Public Sub ExpiredTrial_ShowsNoTry_AndExitEndsTheStart()
        ' The trial began 61 days ago, one day past its 60.
        WriteTrial(Path.Combine(m_sFolder, "config"), Today.AddDays(-61))
        ' The driver's callback runs for each form shown. Any form other than the registration
        ' dialog is named in lOthers and closed, so Main cannot sit waiting on it.
        Dim iShown As Integer
        Dim bTryEnabled As Boolean = True
        Dim lOthers As New List(Of String)
        ' Only the single-instance check is passed over: other test runs may be going on beside this one.
        bTest = True
        Using New DialogDriver(Sub(f)
                                   If TypeOf f Is Register_Trial Then
                                       iShown += 1
                                       bTryEnabled = DialogDriver.Button(f, "btnTry").Enabled
                                       DialogDriver.Button(f, "btnExit").PerformClick()
                                   Else
                                       lOthers.Add(f.GetType().Name & " " & f.Text)
                                       f.Close()
                                   End If
                               End Sub)
            ' Main runs on this thread. After the dialog is answered with Exit, Main must return
            ' with the dialog shown once and no other form opened.
            modMain.Main()
        End Using

        Assert.Equal(1, iShown)
        Assert.False(bTryEnabled)
        Assert.Empty(lOthers)
    End Sub

    <Fact>
    Public Sub LastDaysOfTheTrial_ShowTheWarningWithTry_AndTryGoesOn()
        ' A 60-day trial begun 50 days ago has 60 - 50 = 10 days left, which both the status label
        ' and sLicenseStatus state.
        WriteTrial(Path.Combine(m_sFolder, "config"), Today.AddDays(-50))
        ' With no saved name or key, CheckRegistration treats the start as a trial rather than
        ' checking a key.
        sLicenseName = ""
        sLicenseKey = ""
        Dim sStatus As String = ""
        Dim bTryEnabled As Boolean
        Dim dlg As New Register_Trial
        Using New DialogDriver(Sub(f)
                                   If TypeOf f Is Register_Trial Then
                                       sStatus = f.Controls.Find("lblStatus", True)(0).Text
                                       bTryEnabled = DialogDriver.Button(f, "btnTry").Enabled
                                       DialogDriver.Button(f, "btnTry").PerformClick()
                                   End If
                               End Sub)
            dlg.CheckRegistration()
        End Using

        Assert.Equal("There are 10 days remaining in your trial period", sStatus)
        Assert.True(bTryEnabled)
        ' Try leaves bExit False, unlike Exit in the last test.
        Assert.False(dlg.bExit)
        Assert.Equal("Trial - 10 days remaining", sLicenseStatus)
    End Sub

    <Fact>
    Public Sub KeyEnteredInRegister_IsRefused_AndNothingIsWritten()
        Dim sIni As String = Path.Combine(m_sFolder, "PumperPalUser.ini")
        ' UserIni points into the test folder, so the last asserts can check that nothing about
        ' the licence was written there.
        UserIni = New IniFile(sIni)
        sLicenseName = ""
        sLicenseKey = ""
        ' iStep records how far the dialog has been driven: 0 fills in a name and key and clicks
        ' Register, 2 clicks Try. Reaching 3 shows the dialog was back after the refusal.
        Dim iStep, iRefusals As Integer
        Dim bRegisterEnabled As Boolean
        ' As Change Registration opens it.
        Dim dlg As New Register_Trial
        Using New DialogDriver(Sub(f)
                                   If TypeOf f Is Register_Trial Then
                                       Select Case iStep
                                           Case 0
                                               iStep = 1
                                               f.Controls.Find("txtLicenseName", True)(0).Text = "ACME Oil"
                                               f.Controls.Find("txtLicenseKey", True)(0).Text = "7K3Q-9X2M-4TRW"
                                               bRegisterEnabled = DialogDriver.Button(f, "btnRegister").Enabled
                                               ' Register brings up one other form, which is
                                               ' counted in iRefusals and closed. iStep becomes 2
                                               ' only after PerformClick returns.
                                               DialogDriver.Button(f, "btnRegister").PerformClick()
                                               iStep = 2
                                           Case 2
                                               ' Still open after the refusal.
                                               iStep = 3
                                               DialogDriver.Button(f, "btnTry").PerformClick()
                                       End Select
                                   Else
                                       iRefusals += 1
                                       f.Close()
                                   End If
                               End Sub)
            dlg.ShowDialog()
        End Using

        Assert.True(bRegisterEnabled)
        Assert.Equal(1, iRefusals)
        Assert.Equal(3, iStep)
        Assert.False(File.Exists(sIni) AndAlso File.ReadAllText(sIni).Contains("License"))
        Assert.Equal("", sLicenseName)
        Dim ow As New OneWay
        ' No registration was kept under the name plus the app id: the read succeeds, but with
        ' status txNoData.
        Assert.True(ow.GetData("ACME Oil-" & TrialAppID))
        Assert.Equal(TxAppStatus.txNoData, ow.AppStatus)
    End Sub

    <Fact>
    Public Sub SavedNameWithARefusedKey_ShowsNoTry()
        ' A saved name and key that the check refuses: the refusal message is counted and closed,
        ' and the dialog that follows has Try disabled.
        UserIni = New IniFile(Path.Combine(m_sFolder, "PumperPalUser.ini"))
        sLicenseName = "ACME Oil"
        sLicenseKey = "7K3Q-9X2M-4TRW"
        Dim iRefusals As Integer
        Dim bTryEnabled As Boolean = True
        Dim dlg As New Register_Trial
        Using New DialogDriver(Sub(f)
                                   If TypeOf f Is Register_Trial Then
                                       bTryEnabled = DialogDriver.Button(f, "btnTry").Enabled
                                       DialogDriver.Button(f, "btnExit").PerformClick()
                                   Else
                                       iRefusals += 1
                                       f.Close()
                                   End If
                               End Sub)
            dlg.CheckRegistration()
        End Using

        Assert.Equal(1, iRefusals)
        Assert.False(bTryEnabled)
        ' Clicking Exit leaves bExit True.
        Assert.True(dlg.bExit)
    End Sub

End Class
