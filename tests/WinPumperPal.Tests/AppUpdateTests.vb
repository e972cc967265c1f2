Imports System.Windows.Forms

' Check for Updates (modMain.prvCheckForUpdates, AppUpdate, part 002's component and the update
' stand-in) and the start's own check (PumperPal.ini AutoUpdate) against a manifest on this machine.
Public Class AppUpdateTests
    Implements IDisposable

    ''' <summary>
    ''' Per-test folder for the manifest, the offered files and the user INI files.
    ''' </summary>
    Private ReadOnly m_sFolder As String = Path.Combine(Path.GetTempPath(), "upd-" & Guid.NewGuid().ToString("N"))
    ' The updated file lives under the program's folder, as the manifest's names do.
    Private ReadOnly m_sName As String = "upd-" & Guid.NewGuid().ToString("N")

    Public Sub New()
        Directory.CreateDirectory(m_sFolder)
    End Sub

    ''' <summary>
    ''' Field initializers run before any test body, so these keep the program's globals as they
    ''' were, and Dispose puts them back.
    ''' </summary>
    Private ReadOnly m_sUserFolder As String = sUserFolder
    Private ReadOnly m_UserIni As IniFile = UserIni

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The program's globals go back to what the other tests see.
        sUserFolder = m_sUserFolder
        UserIni = m_UserIni
        Directory.Delete(m_sFolder, True)
        ' The folder under the program's folder exists only once a test or an update has written
        ' there.
        If Directory.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, m_sName)) Then Directory.Delete(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, m_sName), True)
    End Sub

    <Fact>
    Public Sub NewerFileInTheManifest_IsReported_Downloaded_AndPutInPlace()
        Dim sTarget As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, m_sName, "Probe.txt")
        Directory.CreateDirectory(Path.GetDirectoryName(sTarget))
        File.WriteAllText(sTarget, "old")
        ' The local file gets an old write time and carries no FileVersion, so its version reads
        ' as "" and the date decides: the manifest's date, today, is later than 1/1/2020, so
        ' NeedReplace is True.
        File.SetLastWriteTime(sTarget, New Date(2020, 1, 1))
        File.WriteAllText(Path.Combine(m_sFolder, "Probe.txt"), "new")
        Dim sManifest As String = Path.Combine(m_sFolder, "manifest.txt")
        ' Manifest line: the name under the program's folder, an empty version, today's date, then
        ' the offered file written just above with "new".
        File.WriteAllText(sManifest, m_sName & "\Probe.txt||" & Today.ToString("yyyy-MM-dd") & "|Probe.txt" & vbLf)

        sUserFolder = m_sFolder & Path.DirectorySeparatorChar
        ' A fresh user INI has no AutoUpdateLastCheck, so the wait below ends only once the check
        ' writes it.
        UserIni = New IniFile(Path.Combine(m_sFolder, "PumperPalUser.ini"))
        sAutoUpdateURL = sManifest
        ' A question still open at the driver's next tick is handed over again: count each once.
        Dim asked As New HashSet(Of Form)
        ' Every question except the AppUpdate window itself is answered Yes and recorded.
        Using New DialogDriver(Sub(f)
                                   If Not TypeOf f Is AppUpdate Then
                                       asked.Add(f)
                                       f.DialogResult = DialogResult.Yes
                                   End If
                               End Sub)
            prvCheckForUpdates()
            Dim sw As Stopwatch = Stopwatch.StartNew()
            ' DoEvents keeps the message loop running while the check and its dialogs proceed; the
            ' loop gives up after 60 seconds.
            Do While UserIni.GetString("Settings", "AutoUpdateLastCheck") = "" AndAlso sw.Elapsed.TotalSeconds < 60
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
        End Using

        ' Exactly one distinct question was put.
        Assert.Equal(1, asked.Count)
        Assert.Equal("new", File.ReadAllText(sTarget))
        ' The last check is stored as MM/dd/yyyy.
        Assert.Equal(Now.ToString("MM/dd/yyyy"), UserIni.GetString("Settings", "AutoUpdateLastCheck"))
    End Sub

    <Fact>
    Public Sub StartUpCheck_RunsWhenTheLastCheckIsOlderThanTheInterval()
        ' The program itself, with a trial under way and a route named; the update log lists the
        ' manifest's files once the check has run.
        Dim sUser As String = Path.Combine(m_sFolder, "home", "PumperPal")
        Directory.CreateDirectory(sUser)
        WriteTrial(Path.Combine(m_sFolder, "config"), Today)
        File.WriteAllText(Path.Combine(m_sFolder, "Probe.txt"), "new")
        Dim sManifest As String = Path.Combine(m_sFolder, "manifest.txt")
        File.WriteAllText(sManifest, m_sName & "\Probe.txt||" & Today.ToString("yyyy-MM-dd") & "|Probe.txt" & vbLf)
        ' AutoUpdate=1 with a 7-day interval, and the last check 10 days back: 10 > 7, so starting
        ' the program must run the check.
        File.WriteAllText(Path.Combine(sUser, "PumperPal.ini"), "[Settings]" & vbLf & "Debug=1" & vbLf & "AutoUpdate=1" & vbLf & "AutoUpdateURL=" & sManifest & vbLf & "AutoUpdateEveryNoDays=7" & vbLf)
        File.WriteAllText(Path.Combine(sUser, "PumperPalUser.ini"), "[Settings]" & vbLf & "AutoUpdateLastCheck=" & Today.AddDays(-10).ToString("MM/dd/yyyy") & vbLf & "LastRoute=" & Path.Combine(sUser, "ACME_0001.sdf") & vbLf)

        ' The run is given the home and config folders, and it succeeds once UpdateDebug.log
        ' contains the manifest's name followed by a pipe.
        Assert.True(RunUntil(Path.Combine(m_sFolder, "home"), Path.Combine(m_sFolder, "config"), "", Path.Combine(sUser, "UpdateDebug.log"), m_sName & "\Probe.txt|"))
    End Sub

    <Fact>
    Public Sub CheckForUpdates_FromTheMenu_TheWindowTakesInputAfterTheUpdate()
        ' The window on a copy of the demo route, as Main shows it.
        Dim sRoute As String = Path.Combine(m_sFolder, "DEMO_0001.sdf")
        ' A copy, so the shipped demo route is never modified.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Templates", "DEMO_0001.sdf"), sRoute)
        sAppFolder = AppDomain.CurrentDomain.BaseDirectory
        ' The globals Main would set for this route; dtmNow is pinned to the demo's last day.
        sLastRoute = sRoute : sDataFileSpec = sRoute : sConnString = "Data Source=" & sRoute : bDB = True : dtmNow = #8/5/2009#
        sUserFolder = m_sFolder & Path.DirectorySeparatorChar
        UserIni = New IniFile(Path.Combine(m_sFolder, "PumperPalUser.ini"))
        File.WriteAllText(Path.Combine(m_sFolder, "Probe.txt"), "new")
        sAutoUpdateURL = Path.Combine(m_sFolder, "manifest.txt")
        File.WriteAllText(sAutoUpdateURL, m_sName & "\Probe.txt||" & Today.ToString("yyyy-MM-dd") & "|Probe.txt" & vbLf)

        Using frm As New Global.WinPumperPal.WinPumperPal()
            ' Only message boxes are answered; the update window is left to run.
            Using New DialogDriver(Sub(f) If RouteRun.IsMessage(f) Then f.DialogResult = DialogResult.Yes)
                frm.Show()
                RouteRun.PerformClick(frm, "tsCheckForUpdates")
                Dim sw As Stopwatch = Stopwatch.StartNew()
                ' The window's Enabled state is part of the stop condition, so the loop also waits
                ' for the window to take input again, which is asserted after it.
                Do Until (UserIni.GetString("Settings", "AutoUpdateLastCheck") <> "" AndAlso frm.Enabled) OrElse sw.Elapsed.TotalSeconds > 60
                    Application.DoEvents()
                    Threading.Thread.Sleep(20)
                Loop
            End Using
            Assert.Equal("new", File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, m_sName, "Probe.txt")))
            Assert.True(frm.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ExeUpdate_FromTheCheckForUpdatesArgument_EndsTheProgramAndTheNewOneStarts()
        ' The program from a folder of its own, offered its own exe anew (one byte longer).
        Dim sApp As String = Path.Combine(m_sFolder, "app")
        ' Copies the whole program folder so the update replaces a copy of the exe. Trimming the
        ' trailing "/" leaves the separator on the rest: with base "/b/bin/" and file
        ' "/b/bin/T/x.sdf", the length 6 leaves "/T/x.sdf".
        For Each sFile As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*", SearchOption.AllDirectories)
            Dim sTo As String = sApp & sFile.Substring(AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c).Length)
            Directory.CreateDirectory(Path.GetDirectoryName(sTo))
            File.Copy(sFile, sTo)
        Next
        Dim sExe As String = Path.Combine(sApp, "WinPumperPal.exe")
        ' The offered exe is the current one plus a zero byte, so the final byte comparison shows
        ' the replacement took place.
        File.WriteAllBytes(Path.Combine(m_sFolder, "WinPumperPal.exe"), File.ReadAllBytes(sExe).Concat({CByte(0)}).ToArray())
        File.WriteAllText(Path.Combine(m_sFolder, "manifest.txt"), "WinPumperPal.exe|99.0.0.0||WinPumperPal.exe" & vbLf)
        Dim sUser As String = Path.Combine(m_sFolder, "home", "PumperPal")
        Directory.CreateDirectory(Path.Combine(sUser, "Data"))
        File.Copy(Path.Combine(sApp, "Templates", "DEMO_0001.sdf"), Path.Combine(sUser, "Data", "DEMO_0001.sdf"))
        File.WriteAllText(Path.Combine(sUser, "PumperPal.ini"), "[Settings]" & vbLf & "AutoUpdateURL=" & Path.Combine(m_sFolder, "manifest.txt") & vbLf)
        File.WriteAllText(Path.Combine(sUser, "PumperPalUser.ini"), "[Settings]" & vbLf & "LastRoute=" & Path.Combine(sUser, "Data", "DEMO_0001.sdf") & vbLf)
        WriteTrial(Path.Combine(m_sFolder, "config"), Today)

        ' UseShellExecute must be False for the environment variables below to reach the child.
        Dim psi As New ProcessStartInfo("mono", """" & sExe & """ CheckForUpdates") With {.UseShellExecute = False}
        ' HOME and XDG_CONFIG_HOME point into the test folder, so the child finds the INI files
        ' and the trial written above; MONO_IOMAP=all makes Mono match paths without regard to
        ' case or backslashes.
        psi.EnvironmentVariables("HOME") = Path.Combine(m_sFolder, "home")
        psi.EnvironmentVariables("XDG_CONFIG_HOME") = Path.Combine(m_sFolder, "config")
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Try
            Using pr As Process = Process.Start(psi)
                ' Clicks Yes on the offer.
                Assert.True(prvClick("Yes"), "the update was not offered")
                ' The old process has to end within 60 seconds.
                Assert.True(pr.WaitForExit(60000), "the program did not end")
            End Using
            Dim sw As Stopwatch = Stopwatch.StartNew()
            ' The restarted program is a mono process whose command line names the app folder.
            Do Until prvRunning(sApp, "mono").Count > 0 OrElse sw.Elapsed.TotalSeconds > 60
                Threading.Thread.Sleep(200)
            Loop
            Assert.NotEmpty(prvRunning(sApp, "mono"))
            Assert.Equal(File.ReadAllBytes(Path.Combine(m_sFolder, "WinPumperPal.exe")), File.ReadAllBytes(sExe))
        Finally
            ' An empty start matches every command line, so every process naming the app folder is
            ' killed, whatever it runs under.
            For Each pr As Process In prvRunning(sApp, "")
                pr.Kill()
            Next
        End Try
    End Sub

    ''' <summary>Clicks the visible window of that name on this display (xdotool) once it shows, at most 90 seconds.</summary>
    Private Shared Function prvClick(ByVal sName As String) As Boolean
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do Until sw.Elapsed.TotalSeconds > 90
            ' The name is anchored at both ends, so only a window titled exactly sName matches.
            Dim psi As New ProcessStartInfo("xdotool", "search --onlyvisible --name ^" & sName & "$") With {.UseShellExecute = False, .RedirectStandardOutput = True}
            Dim sIds As String = Process.Start(psi).StandardOutput.ReadToEnd().Trim()
            ' xdotool prints one id per line, and the first window is clicked 5 pixels inside its
            ' corner. The result is whether the click command ended within 10 seconds.
            If sIds <> "" Then Return Process.Start("xdotool", "mousemove --window " & sIds.Split(ControlChars.Lf)(0) & " 5 5 click 1").WaitForExit(10000)
            Threading.Thread.Sleep(300)
        Loop
        Return False
    End Function

    ''' <summary>The processes whose command line starts with sStart and names the folder.</summary>
    Private Shared Function prvRunning(ByVal sApp As String, ByVal sStart As String) As List(Of Process)
        Dim l As New List(Of Process)
        For Each pr As Process In Process.GetProcesses()
            Try
                ' /proc/<pid>/cmdline separates arguments with NUL bytes, so "mono" still starts
                ' it. Processes that end meanwhile or cannot be read throw and are skipped.
                Dim sCmdLine As String = File.ReadAllText("/proc/" & pr.Id & "/cmdline")
                If sCmdLine.StartsWith(sStart) AndAlso sCmdLine.Contains(sApp) Then l.Add(pr)
            Catch ex As Exception
            End Try
        Next
        Return l
    End Function

End Class
