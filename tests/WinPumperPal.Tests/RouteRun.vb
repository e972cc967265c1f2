Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports MivaRel.SqlCEDatabaseCreatorPkg.MivaRel.SqlCEDatabaseCreator
Imports WinPumperPal_DataAccessPkg

''' <summary>
''' The program on a user folder of its own: a temp HOME whose PumperPal folder is set up as Sub Main
''' sets up the user folder (ini files; Data, FTP and Backup; the globals Main reads from them), and
''' the main window (My.Forms' default instance, which the modules and dialogs call) running on a
''' thread of its own as after Main's Application.Run. Modal dialogs are answered by the test's
''' script; a message box nobody scripted is closed as OK (a Yes/No question then reads as No). The
''' texts of all message boxes are kept in Messages. A program this one starts again (Util.Run) gets
''' the same HOME, so it finds the same user folder.
''' </summary>
Public Class RouteRun
    Implements IDisposable

    Private Const AnyMember As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic
    Private Shared ReadOnly s_Program As Assembly = GetType(Global.WinPumperPal.WinPumperPal).Assembly

    Public ReadOnly Home As String
    Public ReadOnly UserFolder As String
    Public ReadOnly Messages As New List(Of String)

    Private ReadOnly m_Replies As New List(Of Reply)
    Private ReadOnly m_Answered As New HashSet(Of Form)
    Private ReadOnly m_HomeBefore As String = Environment.GetEnvironmentVariable("HOME")
    Private ReadOnly m_GlobalsBefore As New Dictionary(Of FieldInfo, Object)
    Private ReadOnly m_Started As New ManualResetEvent(False)
    Private m_Thread As Thread
    Private m_Window As Form
    Private m_Error As Exception
    Private m_Timer As System.Windows.Forms.Timer
    Private m_bEnd As Boolean
    Private m_bClosedInDialog As Boolean

    Private Class Reply
        Public Matches As Func(Of Form, Boolean)
        Public Act As Action(Of Form)
    End Class

    Public Sub New()
        Home = Path.Combine(Path.GetTempPath(), "route-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        UserFolder = Path.Combine(Home, "PumperPal") & "/"
        For Each sFolder As String In {"Data", "FTP", "Backup"}
            Directory.CreateDirectory(UserFolder & sFolder)
        Next
        Environment.SetEnvironmentVariable("HOME", Home)
        ' The program's settings as they were, given back at the end for the tests that follow.
        For Each fi As FieldInfo In s_Program.GetType("WinPumperPal.modMain").GetFields(BindingFlags.Static Or BindingFlags.Public)
            m_GlobalsBefore(fi) = fi.GetValue(Nothing)
        Next

        SetGlobal("sAppFolder", AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/")
        SetGlobal("sUserFolder", UserFolder)
        SetGlobal("AppIni", New Global.WinPumperPal.IniFile(UserFolder & "PumperPal.ini"))
        SetGlobal("UserIni", New Global.WinPumperPal.IniFile(UserFolder & "PumperPalUser.ini"))
        Dim tLogger As Type = s_Program.GetType("WinPumperPal.FileLogger")
        SetGlobal("DebugLogger", Activator.CreateInstance(tLogger, UserFolder & "PumperPalDebug.log"))
        SetGlobal("ValidateLogger", Activator.CreateInstance(tLogger, UserFolder & "Validate.txt"))
        SetGlobal("sReportFolder", GetGlobal("sAppFolder") & "Reports\")
        SetGlobal("sDataFolder", UserFolder & "Data\")
        SetGlobal("sFTPFolder", UserFolder & "FTP\")
        SetGlobal("sBackupFolder", UserFolder & "Backup\")
        SetGlobal("iBackupsToRetain", 30)
        SetGlobal("iMonthsDataToRetain", 12)
        SetGlobal("bShowValidationMsg", True)
        SetGlobal("bGridTotal", True)
        SetGlobal("bLoaded", False)
        SetGlobal("RouteLoadOption", [Enum].ToObject(s_Program.GetType("WinPumperPal.RouteLoadOptions"), 0))
    End Sub

    Public ReadOnly Property UserIni As Global.WinPumperPal.IniFile
        Get
            Return CType(GetGlobal("UserIni"), Global.WinPumperPal.IniFile)
        End Get
    End Property

    ''' <summary>
    ''' A route file in Data, made from the program's schema script by part 001 as Create Route makes
    ''' it, with the Company and Pumper rows a route holds.
    ''' </summary>
    Public Function NewRoute(ByVal sCompany As String, ByVal iPumperNo As Integer) As String
        Dim sFileSpec As String = String.Format("{0}Data\{1}_{2:0000}.sdf", UserFolder, sCompany, iPumperNo)
        Dim creator As New SqlCEDatabaseCreator()
        creator.CommandSeparator = "GO" & vbCrLf
        If Not creator.Create(sFileSpec, GetGlobal("sAppFolder") & "Templates\WinPumperPal.sql") Then Throw New Exception(creator.ErrorsLog)
        Sql(sFileSpec, "INSERT INTO Company (CompanyNo, CompanyName) VALUES (@p1, @p2)", 1, sCompany)
        Sql(sFileSpec, "INSERT INTO Pumper (PumperNo, PumperName, Company) VALUES (@p1, @p2, @p3)", iPumperNo, "Pumper " & iPumperNo, sCompany)
        Return sFileSpec
    End Function

    ''' <summary>
    ''' Starts the program on sRoute as Main does with it as LastRoute (its company's ini section,
    ''' the day, CheckDB and CheckLookup, then the window); "" starts it with no route.
    ''' </summary>
    Public Sub Start(ByVal sRoute As String, ByVal dtmToday As Date)
        UserIni.WriteString("Settings", "LastRoute", sRoute)
        UserIni.WriteString("Settings", "MonthsDataDateChecked", dtmToday.ToString("M/d/yyyy"))
        SetGlobal("sMonthsDataDateChecked", dtmToday.ToString("M/d/yyyy"))
        SetGlobal("sLastRoute", sRoute)
        Dim sSection As String = UCase(CStr(CallModule("modMain", "GetCompanyName", sRoute)))
        SetGlobal("sIniSection", sSection)
        SetGlobal("sFTPHostname", UserIni.GetString(sSection, "FTPHostName"))
        SetGlobal("sFTPUsername", UserIni.GetString(sSection, "FTPUsername"))
        SetGlobal("sFTPPassword", UserIni.GetString(sSection, "FTPPassword"))
        SetGlobal("sFTPDataFolder", UserIni.GetString(sSection, "FTPDataFolder"))
        SetGlobal("sFTPSupportFolder", UserIni.GetString(sSection, "FTPSupportFolder"))
        SetGlobal("iFTPPort", UserIni.GetInteger(sSection, "FTPPort", 21))
        SetGlobal("bFTPPassive", UserIni.GetBoolean(sSection, "FTPPassive"))
        SetGlobal("bFTPSecure", UserIni.GetBoolean(sSection, "FTPSecure"))
        SetGlobal("dtmNow", dtmToday)
        SetGlobal("bDB", sRoute.Length > 0)
        SetGlobal("sConnString", "Data Source=" & sRoute)
        SetGlobal("sDataFileSpec", sRoute)

        ' A program reads the lookup CSV once in its process and leaves the file to the finalizer;
        ' these runs share one process.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        m_Thread = New Thread(AddressOf prvRun)
        m_Thread.SetApartmentState(ApartmentState.STA)
        m_Thread.IsBackground = True
        m_Thread.Start()
        If Not m_Started.WaitOne(TimeSpan.FromSeconds(120)) Then Throw New TimeoutException("the window did not start; messages: " & String.Join(" | ", Messages))
        If m_Error IsNot Nothing Then Throw New Exception("the window did not start; messages: " & String.Join(" | ", Messages), m_Error)
    End Sub

    Private Sub prvRun()
        Try
            m_Timer = New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler m_Timer.Tick, AddressOf prvAnswer
            m_Timer.Start()
            If CBool(GetGlobal("bDB")) Then
                Dim sConn As String = CStr(GetGlobal("sConnString"))
                If Not Global.WinPumperPal.modCheckDB.CheckDB(sConn) OrElse Not CBool(CallModule("modMain", "CheckLookup", sConn)) Then
                    Throw New Exception("the route's checks failed")
                End If
            End If
            Dim oForms As Object = s_Program.GetType("WinPumperPal.My.MyProject").GetProperty("Forms", AnyMember).GetValue(Nothing, Nothing)
            m_Window = CType(oForms.GetType().GetProperty("WinPumperPal", AnyMember).GetValue(oForms, Nothing), Form)
            m_Window.Show()
            AddHandler m_Window.FormClosing, Sub() m_bClosedInDialog = Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Modal AndAlso f.Visible)
            m_Started.Set()
            ' The window's message loop, as Main's Application.Run, until the program closes its
            ' window (Application.Exit) or the test ends. Under Mono, Application.Exit inside a modal
            ' dialog ends only the dialog's loop: Main's loop goes on after the window has closed.
            Do Until m_bEnd OrElse (m_Window.IsDisposed AndAlso Not m_bClosedInDialog)
                Application.DoEvents()
                Thread.Sleep(20)
            Loop
        Catch ex As Exception
            m_Error = ex
            m_Started.Set()
        Finally
            If m_Timer IsNot Nothing Then m_Timer.Stop()
            For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not x.InvokeRequired).ToList()
                f.Dispose()
            Next
        End Try
    End Sub

    Public ReadOnly Property Window As Form
        Get
            Return m_Window
        End Get
    End Property

    ''' <summary>
    ''' Runs the action on the window's thread and waits for it, while the script answers the
    ''' dialogs it opens.
    ''' </summary>
    Public Sub [Do](ByVal action As Action(Of Form))
        Dim ar As IAsyncResult = m_Window.BeginInvoke(action, m_Window)
        If Not ar.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(180)) Then
            Throw New TimeoutException("the job did not end; messages: " & String.Join(" | ", Messages))
        End If
        m_Window.EndInvoke(ar)
    End Sub

    ''' <summary>
    ''' Clicks the window's menu item or button (as the user does).
    ''' </summary>
    Public Sub Click(ByVal sItem As String)
        [Do](Sub(w) PerformClick(w, sItem))
    End Sub

    ''' <summary>
    ''' Selects a page of one of the window's tab controls (m_tbMain: 1 Leases, 5 Pumper, 6 Company).
    ''' </summary>
    Public Sub SelectTab(ByVal sTabControl As String, ByVal iPage As Integer)
        [Do](Sub(w) CType(Member(w, sTabControl), TabControl).SelectedIndex = iPage)
    End Sub

    Public Shared Sub PerformClick(ByVal o As Object, ByVal sItem As String)
        Dim item As Object = Member(o, sItem)
        If TypeOf item Is ToolStripItem Then CType(item, ToolStripItem).PerformClick() Else CType(item, Button).PerformClick()
    End Sub

    Public Shared Sub SetText(ByVal o As Object, ByVal sControl As String, ByVal sText As String)
        CType(Member(o, sControl), Control).Text = sText
    End Sub

    ''' <summary>
    ''' The next modal dialog of type T gets this action.
    ''' </summary>
    Public Sub Answer(Of T As Form)(ByVal action As Action(Of T))
        SyncLock m_Replies
            m_Replies.Add(New Reply With {.Matches = Function(f) TypeOf f Is T, .Act = Sub(f) action(CType(f, T))})
        End SyncLock
    End Sub

    ''' <summary>
    ''' The next message box whose text holds sText is answered with result.
    ''' </summary>
    Public Sub AnswerMessage(ByVal sText As String, ByVal result As DialogResult)
        SyncLock m_Replies
            m_Replies.Add(New Reply With {.Matches = Function(f) IsMessage(f) AndAlso MessageText(f).Contains(sText), .Act = Sub(f) f.DialogResult = result})
        End SyncLock
    End Sub

    Public Function Said(ByVal sText As String) As Boolean
        SyncLock Messages
            Return Messages.Any(Function(m) m.Contains(sText))
        End SyncLock
    End Function

    ''' <summary>
    ''' Each tick answers each modal dialog shown, once, by the first reply that fits it.
    ''' </summary>
    Private Sub prvAnswer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.InvokeRequired OrElse Not f.Visible OrElse Not f.Modal OrElse m_Answered.Contains(f) Then Continue For
            If IsMessage(f) Then SyncLock Messages : Messages.Add(MessageText(f)) : End SyncLock
            Dim reply As Reply
            SyncLock m_Replies
                reply = m_Replies.FirstOrDefault(Function(x) x.Matches(f))
                If reply IsNot Nothing Then m_Replies.Remove(reply)
            End SyncLock
            Dim dlg As Form = f
            If reply IsNot Nothing Then
                m_Answered.Add(f)
                f.BeginInvoke(New Action(Sub() reply.Act(dlg)))
            ElseIf IsMessage(f) Then
                m_Answered.Add(f)
                f.BeginInvoke(New Action(Sub() dlg.DialogResult = DialogResult.OK))
            End If
        Next
    End Sub

    Public Shared Function IsMessage(ByVal f As Form) As Boolean
        Return f.GetType().Name = "MessageBoxForm"
    End Function

    ''' <summary>
    ''' A message box's text (Mono's message box keeps it in a field of its own).
    ''' </summary>
    Public Shared Function MessageText(ByVal f As Form) As String
        For Each fi As FieldInfo In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If fi.FieldType Is GetType(String) AndAlso fi.Name.ToLower().Contains("text") Then Return CStr(fi.GetValue(f)) & " [" & f.Text & "]"
        Next
        Return f.Text
    End Function

#Region "The program's members"

    Public Shared Function GetGlobal(ByVal sName As String) As Object
        Return s_Program.GetType("WinPumperPal.modMain").GetField(sName, AnyMember).GetValue(Nothing)
    End Function

    Public Shared Sub SetGlobal(ByVal sName As String, ByVal oValue As Object)
        s_Program.GetType("WinPumperPal.modMain").GetField(sName, AnyMember).SetValue(Nothing, oValue)
    End Sub

    Public Shared Function CallModule(ByVal sModule As String, ByVal sMethod As String, ParamArray args() As Object) As Object
        Return s_Program.GetType("WinPumperPal." & sModule).GetMethod(sMethod, AnyMember).Invoke(Nothing, args)
    End Function

    ''' <summary>
    ''' A field or property of the program's object, whatever its access.
    ''' </summary>
    Public Shared Function Member(ByVal o As Object, ByVal sName As String) As Object
        Dim p As PropertyInfo = o.GetType().GetProperty(sName, AnyMember)
        If p IsNot Nothing Then Return p.GetValue(o, Nothing)
        Return o.GetType().GetField(sName, AnyMember).GetValue(o)
    End Function

#End Region

#Region "Route files"

    ''' <summary>
    ''' Runs SQL on a route file, its values given as @p1, @p2, ...
    ''' </summary>
    Public Sub Sql(ByVal sRoute As String, ByVal sSql As String, ParamArray values() As Object)
        Dim db As New SqlDBCE("Data Source=" & sRoute)
        db.ThrowErrors = True
        db.ExecuteNonQueryWithParameters(sSql, prvParameters(values), False)
    End Sub

    Public Function Table(ByVal sRoute As String, ByVal sSql As String, ParamArray values() As Object) As DataTable
        Dim db As New SqlDBCE("Data Source=" & sRoute)
        db.ThrowErrors = True
        Return db.ExecuteDtWithParameters(sSql, prvParameters(values))
    End Function

    Public Function Scalar(ByVal sRoute As String, ByVal sSql As String, ParamArray values() As Object) As Object
        Dim dt As DataTable = Table(sRoute, sSql, values)
        If dt.Rows.Count = 0 Then Return Nothing
        Return dt.Rows(0)(0)
    End Function

    Private Shared Function prvParameters(ByVal values() As Object) As System.Data.SqlServerCe.SqlCeParameter()
        Return values.Select(Function(v, i) New System.Data.SqlServerCe.SqlCeParameter("@p" & (i + 1), v)).ToArray()
    End Function

#End Region

#Region "Restarts"

    ''' <summary>
    ''' After a job that ends by starting the program again (Util.Run, then Application.Exit): waits
    ''' until this program has ended and the new program has done what its arguments ask, then ends
    ''' the new program.
    ''' </summary>
    Public Sub WaitForRestart(ByVal bDone As Func(Of Boolean))
        If m_Thread IsNot Nothing AndAlso Not m_Thread.Join(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("the program did not end; messages: " & String.Join(" | ", Messages))
        Dim dtmEnd As Date = Now.AddSeconds(120)
        Do Until prvDone(bDone)
            If Now > dtmEnd Then Throw New TimeoutException("the program started again did not do its job; messages: " & String.Join(" | ", Messages))
            Thread.Sleep(500)
        Loop
        prvEndRestarted()
    End Sub

    Private Shared Function prvDone(ByVal bDone As Func(Of Boolean)) As Boolean
        Try
            Return bDone()
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Ends the programs this run started: WinPumperPal.exe with this run's HOME.
    ''' </summary>
    Private Sub prvEndRestarted()
        For Each sDir As String In Directory.GetDirectories("/proc")
            Dim iPid As Integer
            If Not Integer.TryParse(Path.GetFileName(sDir), iPid) OrElse iPid = Process.GetCurrentProcess().Id Then Continue For
            Try
                Dim sCmdLine As String = File.ReadAllText(sDir & "/cmdline")
                Dim sEnviron As String = File.ReadAllText(sDir & "/environ")
                If sCmdLine.Contains("WinPumperPal.exe") AndAlso sEnviron.Contains("HOME=" & Home & vbNullChar) Then
                    Dim pr As Process = Process.GetProcessById(iPid)
                    pr.Kill()
                    pr.WaitForExit(10000)
                End If
            Catch ex As Exception
            End Try
        Next
    End Sub

#End Region

    ''' <summary>
    ''' Ends the window's thread with its forms and the programs it started, and deletes the folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        m_bEnd = True
        Dim bEnded As Boolean = m_Thread Is Nothing OrElse m_Thread.Join(TimeSpan.FromSeconds(30))
        ' Mono posts the quit of an Application.Exit made outside a dialog on the window's thread to the
        ' first thread of WinForms, the tests' own: taken here, so that it ends no dialog of a later test.
        Application.DoEvents()
        prvEndRestarted()
        Environment.SetEnvironmentVariable("HOME", m_HomeBefore)
        For Each kv As KeyValuePair(Of FieldInfo, Object) In m_GlobalsBefore
            kv.Key.SetValue(Nothing, kv.Value)
        Next
        Try
            Directory.Delete(Home, True)
        Catch ex As Exception
        End Try
        If Not bEnded Then Throw New TimeoutException("the window's thread did not end")
    End Sub

End Class
