Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports WinPumperPal_DataAccessPkg

' The program's start (Sub Main) on a user folder that does not exist yet. Mono reads the home
' folder once per process, so each start runs in a child process with a home folder of its own:
' the runner runs the matching [Start] test again there, under the same display.
Public Class StartTests

    Private Const CHILD As String = "WINPUMPERPAL_START_CHILD"

    <Fact>
    Public Sub Start_NewUserFolder_DemoAnswered_MainWindowListsTheDemoLeases()
        prvRunChild("Child_DemoRoute")
    End Sub

    <Fact>
    Public Sub Start_NoRouteAndNoDemo_OffersTheRouteOptions()
        prvRunChild("Child_NoRoute")
    End Sub

    <ChildFact>
    Public Sub Child_DemoRoute()
        Dim start As New StartRun("Yes")
        start.Run()

        Dim sUserFolder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PumperPal")
        Dim sDemo As String = Path.Combine(sUserFolder, "Data", "DEMO_0001.sdf")
        Assert.True(Directory.Exists(Path.Combine(sUserFolder, "FTP")))
        Assert.True(Directory.Exists(Path.Combine(sUserFolder, "Backup")))
        Assert.True(File.Exists(sDemo))
        Assert.Contains(start.Messages, Function(m) m.Contains("load Demo database?"))
        Assert.Null(start.Failure)
        Assert.Equal("PumperPal 4 -> DEMO_0001 Route", start.MainTitle)
        Assert.Equal(7, start.MainTabs)
        Assert.Equal(31, start.MenuItems)

        ' The lease selector lists the demo route's leases, the first one selected.
        Dim sdb As New SqlDBCE("Data Source=" & sDemo)
        sdb.OpenConnection()
        Dim dt As DataTable = sdb.ExecuteDt("SELECT LeaseName FROM Lease ORDER BY SortOrder, LeaseName")
        sdb.CloseConnection()
        Dim aLeases As String() = dt.Rows.Cast(Of DataRow)().Select(Function(dr) CStr(dr("LeaseName"))).ToArray()
        Assert.NotEmpty(aLeases)
        Assert.Equal(aLeases, start.Leases)
        Assert.Equal(aLeases(0), start.SelectedLease)
    End Sub

    <ChildFact>
    Public Sub Child_NoRoute()
        Dim start As New StartRun("No")
        start.Run()

        Assert.Contains(start.Messages, Function(m) m.Contains("load Demo database?"))
        Assert.True(start.RouteOptionsShown)
        Assert.Null(start.MainTitle)
    End Sub

    ''' <summary>
    ''' Runs xunit's console runner (the process running this test) on this test assembly's
    ''' sChildTest, with a new home folder, and asserts that the test passed there.
    ''' </summary>
    Private Sub prvRunChild(ByVal sChildTest As String)
        Dim aArgs As String() = File.ReadAllText("/proc/self/cmdline").Split(ControlChars.NullChar)
        Dim sRunner As String = aArgs.First(Function(s) s.EndsWith("xunit.console.exe", StringComparison.OrdinalIgnoreCase))
        Dim sHome As String = Path.Combine(Path.GetTempPath(), "ppstart_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(sHome)
        Try
            Dim psi As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" -noshadow -nologo -parallel none -method ""{2}.{3}""",
                                                                  sRunner, GetType(StartTests).Assembly.Location, GetType(StartTests).FullName, sChildTest))
            psi.UseShellExecute = False
            psi.RedirectStandardOutput = True
            psi.RedirectStandardError = True
            psi.EnvironmentVariables("HOME") = sHome
            psi.EnvironmentVariables(CHILD) = "1"
            Using p As Process = Process.Start(psi)
                Dim taskErr = p.StandardError.ReadToEndAsync()
                Dim sOut As String = p.StandardOutput.ReadToEnd()
                Assert.True(p.WaitForExit(240000), "the child run did not end")
                Dim sAll As String = sOut & taskErr.Result
                Assert.True(sAll.Contains("Total: 1, Errors: 0, Failed: 0, Skipped: 0"), sAll)
            End Using
        Finally
            Try
                Directory.Delete(sHome, True)
            Catch ex As IOException
            End Try
        End Try
    End Sub

    <Fact>
    Public Sub Start_ChangeRegistration_ShowsTheDialogTheStartChecked()
        prvRunChild("Child_ChangeRegistration")
    End Sub

    ' A trial with days left: the start's check shows nothing. Change Registration is chosen from the
    ' main window's menu when the start offers the route options (no route is answered).
    <ChildFact>
    Public Sub Child_ChangeRegistration()
        Dim sConfig As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "config")
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", sConfig)
        WriteTrial(sConfig, Today)
        Dim sTitle As String = Nothing
        Dim bChosen As Boolean
        Global.WinPumperPal.modMain.bTest = True
        Using New DialogDriver(Sub(f)
                                   If TypeOf f Is Global.WinPumperPal.Register_Trial Then
                                       sTitle = f.Text
                                       DialogDriver.Button(f, "btnTry").PerformClick()
                                   ElseIf TypeOf f Is Global.WinPumperPal.dfrmRouteOptions Then
                                       If Not bChosen Then
                                           bChosen = True
                                           Dim oForms As Object = GetType(Global.WinPumperPal.WinPumperPal).Assembly.GetType("WinPumperPal.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing, Nothing)
                                           RouteRun.PerformClick(oForms.GetType().GetProperty("WinPumperPal").GetValue(oForms, Nothing), "tsChangeRegistration")
                                       End If
                                       f.Close()
                                   ElseIf RouteRun.IsMessage(f) Then
                                       f.Close()
                                   End If
                               End Sub)
            Global.WinPumperPal.modMain.Main()
        End Using

        Assert.Equal("PumperPal Trial", sTitle)
    End Sub

End Class

''' <summary>
''' A test that runs only in the child process StartTests starts; elsewhere it is skipped.
''' </summary>
Public Class ChildFactAttribute
    Inherits FactAttribute

    Public Sub New()
        If Environment.GetEnvironmentVariable("WINPUMPERPAL_START_CHILD") Is Nothing Then
            Skip = "runs in the child process of StartTests"
        End If
    End Sub
End Class

''' <summary>
''' Runs Sub Main on a UI thread and plays the user: answers the demo question with sAnswer and
''' other messages with OK, cancels the route options, and closes the main window once it has
''' loaded, after reading what it shows.
''' </summary>
Friend Class StartRun
    Private ReadOnly m_sAnswer As String
    Public ReadOnly Messages As New List(Of String)
    Public RouteOptionsShown As Boolean
    Public MainTitle As String
    Public MainTabs As Integer
    Public MenuItems As Integer
    Public Leases As String()
    Public SelectedLease As String
    Public Failure As Exception

    Public Sub New(ByVal sAnswer As String)
        m_sAnswer = sAnswer
    End Sub

    Public Sub Run()
        Dim modMain As Type = GetType(Global.WinPumperPal.WinPumperPal).Assembly.GetType("WinPumperPal.modMain")
        Dim started As New ManualResetEvent(False)
        Dim ui As New Thread(Sub()
                                 ' Mono's window system belongs to the thread that first uses it
                                 ' (modMain makes its splash form when first touched), and
                                 ' Application.Exit's quit message goes there: the UI thread must
                                 ' be first. bTest is the program's own switch for runs under
                                 ' test: no single-instance check.
                                 modMain.GetField("bTest").SetValue(Nothing, True)
                                 started.Set()
                                 Try
                                     modMain.GetMethod("Main").Invoke(Nothing, Nothing)
                                 Catch ex As TargetInvocationException
                                     Failure = ex.InnerException
                                 End Try
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        Dim user As New Thread(AddressOf prvPlayUser)
        user.IsBackground = True
        ui.Start()
        started.WaitOne()
        user.Start()
        Assert.True(ui.Join(180000), "Sub Main did not end")
    End Sub

    Private Sub prvPlayUser()
        Dim handled As New HashSet(Of Form)
        Dim dtmEnd As Date = Now.AddMinutes(3)
        Do While Now < dtmEnd
            Thread.Sleep(200)
            Dim aForms As Form()
            Try
                aForms = Application.OpenForms.Cast(Of Form)().ToArray()
            Catch ex As InvalidOperationException
                Continue Do
            End Try
            For Each frm As Form In aForms
                If handled.Contains(frm) OrElse Not frm.Visible Then Continue For
                Select Case frm.GetType().Name
                    Case "MessageBoxForm"
                        handled.Add(frm)
                        prvAnswer(frm)
                    Case "dfrmRouteOptions"
                        handled.Add(frm)
                        RouteOptionsShown = True
                        frm.BeginInvoke(New MethodInvoker(AddressOf frm.Close))
                    Case "WinPumperPal"
                        handled.Add(frm)
                        ' The window is read once its Load has run and the splash is gone.
                        Thread.Sleep(2000)
                        frm.Invoke(New MethodInvoker(Sub() prvReadMain(frm)))
                        frm.BeginInvoke(New MethodInvoker(AddressOf frm.Close))
                End Select
            Next
        Loop
    End Sub

    ' Mono's message box keeps its text in a field and shows Yes/No or OK buttons.
    Private Sub prvAnswer(ByVal frm As Form)
        Dim sText As String = ""
        For Each fi As FieldInfo In frm.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If fi.FieldType Is GetType(String) AndAlso fi.GetValue(frm) IsNot Nothing Then sText &= CStr(fi.GetValue(frm))
        Next
        SyncLock Messages
            Messages.Add(sText)
        End SyncLock
        frm.BeginInvoke(New MethodInvoker(Sub()
                                              Dim aButtons = frm.Controls.OfType(Of Button)().ToList()
                                              Dim btn As Button = aButtons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = m_sAnswer)
                                              If btn Is Nothing Then btn = aButtons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = "OK")
                                              If btn Is Nothing Then btn = aButtons.First()
                                              btn.PerformClick()
                                          End Sub))
    End Sub

    Private Sub prvReadMain(ByVal frm As Form)
        Dim wpp As Global.WinPumperPal.WinPumperPal = CType(frm, Global.WinPumperPal.WinPumperPal)
        MainTitle = wpp.Text
        Dim tbMain As DevExpress.XtraTab.XtraTabControl = CType(prvMember(wpp, "m_tbMain"), DevExpress.XtraTab.XtraTabControl)
        MainTabs = tbMain.TabPages.Count
        MenuItems = CType(prvMember(wpp, "cmOptions"), ContextMenuStrip).Items.Count
        Dim cbo As DevExpress.XtraEditors.LookUpEdit = CType(prvMember(wpp, "cboLeaseSummary"), DevExpress.XtraEditors.LookUpEdit)
        Dim bs As BindingSource = CType(cbo.Properties.DataSource, BindingSource)
        Leases = bs.List.Cast(Of DataRowView)().Select(Function(drv) CStr(drv(cbo.Properties.DisplayMember))).ToArray()
        SelectedLease = cbo.Text
    End Sub

    Private Function prvMember(ByVal o As Object, ByVal sName As String) As Object
        Dim fi As FieldInfo = o.GetType().GetField("_" & sName, BindingFlags.Instance Or BindingFlags.NonPublic)
        If fi IsNot Nothing Then Return fi.GetValue(o)
        Return o.GetType().GetProperty(sName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(o, Nothing)
    End Function
End Class
