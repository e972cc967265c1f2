' The program started as a process of its own, in a home of its own, and what the tests read of it.
Friend Module ProgramRun

    Public Const TrialAppID As String = "PumperPal-5333"

    ''' <summary>
    ''' Starts WinPumperPal.exe under mono with HOME (the user folder is HOME/PumperPal) and
    ''' XDG_CONFIG_HOME (the trial record) set, and waits until the file holds the text, at most 90
    ''' seconds; then ends it. True when the text came.
    ''' </summary>
    Public Function RunUntil(ByVal sHome As String, ByVal sConfigHome As String, ByVal sArguments As String, ByVal sFile As String, ByVal sText As String) As Boolean
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WinPumperPal.exe") & """ " & sArguments)
        psi.UseShellExecute = False
        psi.EnvironmentVariables("HOME") = sHome
        psi.EnvironmentVariables("XDG_CONFIG_HOME") = sConfigHome
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p As Process = Process.Start(psi)
            Try
                Dim sw As Stopwatch = Stopwatch.StartNew()
                Do Until FileHas(sFile, sText) OrElse p.HasExited OrElse sw.Elapsed.TotalSeconds > 90
                    Threading.Thread.Sleep(200)
                Loop
                Return FileHas(sFile, sText)
            Finally
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
    End Function

    ''' <summary>A trial record as the OneWayX stand-in keeps it (stubs/OneWayX/OneWay.vb), begun on dtmFirst.</summary>
    Public Sub WriteTrial(ByVal sConfigHome As String, ByVal dtmFirst As Date)
        Dim sFile As String = Path.Combine(sConfigHome, "OneWayX", "OneWayX.dat")
        Directory.CreateDirectory(Path.GetDirectoryName(sFile))
        Dim sDay As String = dtmFirst.ToString("yyyy-MM-dd")
        File.WriteAllText(sFile, String.Join(vbTab, TrialAppID, "txTrial", sDay, "60", sDay) & vbLf)
    End Sub

    Public Function FileHas(ByVal sFile As String, ByVal sText As String) As Boolean
        If Not File.Exists(sFile) Then Return False
        Using fs As New FileStream(sFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite Or FileShare.Delete), sr As New StreamReader(fs)
            Return sr.ReadToEnd().Contains(sText)
        End Using
    End Function

End Module
