' Stand-in for the auto-update component's COM server (the object behind part 002's coclass
' wodAppUpdateComClass, found by its CLSID) and for the update server it talks to.
'
' The update URL names a plain manifest: a local file path, a file:// address or an http(s) address.
' Each line that is not blank and does not start with # lists one file:
'     Name|Version|Date|Source
'   Name     the file's path under the program's folder, e.g. WinPumperPal.exe or Reports\Run Ticket Report.rpt
'   Version  the offered version (e.g. 4.2.0.0); may be empty for files that carry none
'   Date     the offered file's date, yyyy-MM-dd; may be empty
'   Source   where to fetch it, relative to the manifest or absolute; empty means the same as Name
' Check marks a file NeedReplace when it is missing locally, when both versions read as version numbers
' and the offered one is higher, or else when the offered date is later than the local file's.
' Download fetches the marked files into a folder named UpdaterName under the temporary folder; Update
' puts them in place, and where the running program's own file was replaced it raises CloseApp and starts
' the program anew once it has ended (RestartApp). The work runs on a worker thread and every event is
' raised on the thread that created this object (through its WindowsFormsSynchronizationContext), after
' the call has returned.

Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports MelviTix

<Guid("49A09BDC-BD7B-4669-B8C5-22005A62E847")>
Public Class AppUpdateServer
    Implements wodAppUpdateCom

    Public Event CloseApp As _IwodAppUpdateComEvents_CloseAppEventHandler Implements _IwodAppUpdateComEvents_Event.CloseApp
    Public Event CheckDone As _IwodAppUpdateComEvents_CheckDoneEventHandler Implements _IwodAppUpdateComEvents_Event.CheckDone
    Public Event StateChange As _IwodAppUpdateComEvents_StateChangeEventHandler Implements _IwodAppUpdateComEvents_Event.StateChange
    Public Event UpdateDone As _IwodAppUpdateComEvents_UpdateDoneEventHandler Implements _IwodAppUpdateComEvents_Event.UpdateDone
    Public Event FileStart As _IwodAppUpdateComEvents_FileStartEventHandler Implements _IwodAppUpdateComEvents_Event.FileStart
    Public Event FileProgress As _IwodAppUpdateComEvents_FileProgressEventHandler Implements _IwodAppUpdateComEvents_Event.FileProgress
    Public Event FileDone As _IwodAppUpdateComEvents_FileDoneEventHandler Implements _IwodAppUpdateComEvents_Event.FileDone
    Public Event DownloadDone As _IwodAppUpdateComEvents_DownloadDoneEventHandler Implements _IwodAppUpdateComEvents_Event.DownloadDone
    Public Event PrevDetected As _IwodAppUpdateComEvents_PrevDetectedEventHandler Implements _IwodAppUpdateComEvents_Event.PrevDetected

    Private ReadOnly m_Context As SynchronizationContext
    Private ReadOnly m_Files As New UpdateFiles
    Private ReadOnly m_DialogText As New Dictionary(Of String, String)
    Private m_Cancel As Boolean

    Public Sub New()
        m_Context = TryCast(SynchronizationContext.Current, WindowsFormsSynchronizationContext)
        If m_Context Is Nothing Then m_Context = New WindowsFormsSynchronizationContext()
    End Sub

    ''' <summary>Kept; this server asks for no licence.</summary>
    Public Property LicenseKey As String = "" Implements wodAppUpdateCom.LicenseKey

    ''' <summary>Names the folder the downloads are kept in until Update.</summary>
    Public Property UpdaterName As String = "" Implements wodAppUpdateCom.UpdaterName

    Public ReadOnly Property Files As UpdFiles Implements wodAppUpdateCom.Files
        Get
            Return m_Files
        End Get
    End Property

    ''' <summary>Reads the manifest at URL and lists its files; CheckDone gives how many need replacing.</summary>
    Public Sub Check(Optional ByVal URL As Object = Nothing, Optional ByVal Visible As Object = Nothing) Implements IwodAppUpdateCom.Check
        Dim sUrl As String = CStr(URL)
        RunWorker(Sub()
                      Dim listed As New List(Of UpdateFile)
                      Try
                          Dim manifest As Uri = ToUri(sUrl)
                          Dim sText As String
                          Using wc As New WebClient
                              wc.Encoding = Text.Encoding.UTF8
                              sText = wc.DownloadString(manifest)
                          End Using
                          For Each sLine As String In sText.Split({ControlChars.CrLf, ControlChars.Lf}, StringSplitOptions.None)
                              sLine = sLine.Trim()
                              If sLine.Length = 0 OrElse sLine.StartsWith("#") Then Continue For
                              Dim parts As String() = sLine.Split("|"c)
                              If parts.Length < 3 Then Throw New InvalidDataException("Bad manifest line: " & sLine)
                              Dim sName As String = parts(0).Trim()
                              Dim sSource As String = If(parts.Length > 3 AndAlso parts(3).Trim().Length > 0, parts(3).Trim(), sName)
                              Dim dtmNew As Date = Date.MinValue
                              If parts(2).Trim().Length > 0 Then dtmNew = Date.ParseExact(parts(2).Trim(), "yyyy-MM-dd", CultureInfo.InvariantCulture)
                              listed.Add(New UpdateFile(sName, parts(1).Trim(), dtmNew, New Uri(manifest, sSource.Replace("\"c, "/"c))))
                          Next
                      Catch ex As Exception
                          Post(Sub() RaiseEvent CheckDone(0, 1, "Update check failed: " & ex.Message))
                          Return
                      End Try
                      m_Files.Items.Clear()
                      m_Files.Items.AddRange(listed)
                      Dim iNew As Integer = listed.FindAll(Function(f) f.NeedReplace).Count
                      Post(Sub() RaiseEvent CheckDone(iNew, 0, ""))
                  End Sub)
    End Sub

    ''' <summary>Fetches the files that need replacing, raising FileStart, FileProgress and FileDone for each, then DownloadDone.</summary>
    Public Sub Download() Implements IwodAppUpdateCom.Download
        m_Cancel = False
        RunWorker(Sub()
                      For Each f As UpdateFile In m_Files.Items.ToArray()
                          If Not f.NeedReplace Then Continue For
                          Post(Sub() RaiseEvent FileStart(f))
                          Try
                              Dim sStaged As String = StagedPath(f)
                              Directory.CreateDirectory(Path.GetDirectoryName(sStaged))
                              Using wc As New WebClient, src As Stream = wc.OpenRead(f.Source), dst As New FileStream(sStaged, FileMode.Create, FileAccess.Write)
                                  Dim buf(65535) As Byte
                                  Dim iPos As Integer = 0
                                  Do
                                      If m_Cancel Then Throw New OperationCanceledException("Download cancelled.")
                                      Dim n As Integer = src.Read(buf, 0, buf.Length)
                                      If n <= 0 Then Exit Do
                                      dst.Write(buf, 0, n)
                                      iPos += n
                                      Dim iAt As Integer = iPos
                                      Post(Sub() RaiseEvent FileProgress(f, iAt, f.Size))
                                  Loop
                              End Using
                              Post(Sub() RaiseEvent FileDone(f, 0, ""))
                          Catch ex As Exception
                              Post(Sub()
                                       RaiseEvent FileDone(f, 1, ex.Message)
                                       RaiseEvent DownloadDone(1, "Download of " & f.Name & " failed: " & ex.Message)
                                   End Sub)
                              Return
                          End Try
                      Next
                      Post(Sub() RaiseEvent DownloadDone(0, ""))
                  End Sub)
    End Sub

    ''' <summary>
    ''' Puts the downloaded files in place and raises UpdateDone; where the running program's own file
    ''' was replaced it then raises CloseApp, so that the program ends, and starts it anew (RestartApp).
    ''' </summary>
    Public Sub Update() Implements IwodAppUpdateCom.Update
        RunWorker(Sub()
                      Dim bOwnFile As Boolean = False
                      Dim sEntry As String = If(Reflection.Assembly.GetEntryAssembly() Is Nothing, "", Path.GetFullPath(Reflection.Assembly.GetEntryAssembly().Location))
                      Try
                          For Each f As UpdateFile In m_Files.Items.ToArray()
                              If Not f.NeedReplace Then Continue For
                              Dim sTarget As String = f.Path
                              Directory.CreateDirectory(Path.GetDirectoryName(sTarget))
                              ' Copied beside the target first, so a failed copy leaves the old file in place.
                              File.Copy(StagedPath(f), sTarget & ".new", True)
                              If File.Exists(sTarget) Then File.Delete(sTarget)
                              File.Move(sTarget & ".new", sTarget)
                              If String.Equals(Path.GetFullPath(sTarget), sEntry, StringComparison.OrdinalIgnoreCase) Then bOwnFile = True
                          Next
                      Catch ex As Exception
                          Post(Sub() RaiseEvent UpdateDone(1, "Update failed: " & ex.Message))
                          Return
                      End Try
                      Post(Sub()
                               ' The handlers connected when the update finished get CloseApp, even
                               ' where UpdateDone's handler disconnects them.
                               Dim closeApp As _IwodAppUpdateComEvents_CloseAppEventHandler = CloseAppEvent
                               RaiseEvent UpdateDone(0, "")
                               If bOwnFile Then RestartApp()
                               If bOwnFile AndAlso closeApp IsNot Nothing Then closeApp.Invoke()
                           End Sub)
                  End Sub)
    End Sub

    ''' <summary>Stops a download between blocks; DownloadDone then reports it.</summary>
    Public Sub Cancel() Implements IwodAppUpdateCom.Cancel
        m_Cancel = True
    End Sub

    Public Sub Clear() Implements IwodAppUpdateCom.Clear
        m_Files.Items.Clear()
    End Sub

    Public Sub Reset() Implements IwodAppUpdateCom.Reset
        Cancel()
        Clear()
    End Sub

    Public Sub About() Implements IwodAppUpdateCom.About
        Throw New NotSupportedException("This update server has no About box.")
    End Sub

    ''' <summary>
    ''' Starts the running program's file anew, under mono, once this process has ended: a shell waits
    ''' for the process to end, then takes its place with the program.
    ''' </summary>
    Public Sub RestartApp() Implements IwodAppUpdateCom.RestartApp
        Dim psi As New ProcessStartInfo("/bin/sh", "-c ""while kill -0 $0 2>/dev/null; do sleep 0.2; done; exec mono \""$1\"""" " &
                                        Process.GetCurrentProcess().Id & " """ & Reflection.Assembly.GetEntryAssembly().Location & """")
        psi.UseShellExecute = False
        Process.Start(psi)
    End Sub

    ''' <summary>Texts for the component's own dialog, which this server does not show; kept by index.</summary>
    Public Function get_DialogText(ByVal Index As Object) As String Implements IwodAppUpdateCom.get_DialogText
        Dim s As String = Nothing
        Return If(m_DialogText.TryGetValue(CStr(Index), s), s, "")
    End Function

    Public Sub set_DialogText(ByVal Index As Object, ByVal pVal As String) Implements IwodAppUpdateCom.set_DialogText
        m_DialogText(CStr(Index)) = pVal
    End Sub

    ' ---- helpers ----

    Private Sub RunWorker(ByVal work As Action)
        Dim t As New Thread(Sub() work()) With {.IsBackground = True, .Name = "AppUpdateServer"}
        t.Start()
    End Sub

    Private Sub Post(ByVal raise As Action)
        m_Context.Post(Sub(state) raise(), Nothing)
    End Sub

    Private Function StagedPath(ByVal f As UpdateFile) As String
        Dim sFolder As String = Path.Combine(Path.GetTempPath(), If(String.IsNullOrEmpty(UpdaterName), "AppUpdate", UpdaterName))
        Return Path.Combine(sFolder, UpdateFile.LocalPath(f.Name))
    End Function

    ''' <summary>An absolute address as it is; anything else is a path on this machine.</summary>
    Private Shared Function ToUri(ByVal sUrl As String) As Uri
        Dim uri As Uri = Nothing
        If Uri.TryCreate(sUrl, UriKind.Absolute, uri) AndAlso (uri.Scheme = Uri.UriSchemeHttp OrElse uri.Scheme = Uri.UriSchemeHttps OrElse uri.Scheme = Uri.UriSchemeFile) Then Return uri
        Return New Uri(Path.GetFullPath(UpdateFile.LocalPath(sUrl)))
    End Function
End Class
