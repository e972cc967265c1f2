' Stand-in for Chilkat.Ftp2 of Chilkat's .NET library (ChilkatDotNet4): an FTP client over System.Net's
' FtpWebRequest. Every command is its own request (a new control connection that logs in again), so
' Connect proves the host and login with a listing of the login folder, and the remote folder that
' ChangeRemoteDir sets is kept here and put before relative paths.

Public Class Ftp2
    Implements IDisposable

    Public Property Hostname As String = ""
    Public Property Port As Integer = 21
    Public Property Username As String = ""
    Public Property Password As String = ""
    Public Property Passive As Boolean = True
    ''' <summary>Explicit TLS (AUTH TLS on the control channel): FtpWebRequest.EnableSsl.</summary>
    Public Property AuthTls As Boolean
    ''' <summary>Implicit TLS; FtpWebRequest has only the explicit kind, which is used for it too.</summary>
    Public Property Ssl As Boolean
    ''' <summary>FtpWebRequest always verifies the server certificate through ServicePointManager.</summary>
    Public Property RequireSslCertVerify As Boolean = True
    ''' <summary>Seconds allowed for connecting, logging in and each command's reply.</summary>
    Public Property ConnectTimeout As Integer = 30
    ''' <summary>Seconds allowed for each read or write on the data connection.</summary>
    Public Property ReadTimeout As Integer = 30
    ''' <summary>Kept for the callers; the data connection's limit is ReadTimeout.</summary>
    Public Property IdleTimeoutMs As Integer = 60000
    ''' <summary>Interval of OnAbortCheck during a transfer, in milliseconds; 0 raises none.</summary>
    Public Property HeartbeatMs As Integer
    Public Property KeepSessionLog As Boolean
    Public Property EnableEvents As Boolean
    ''' <summary>Wildcards (* and ?) that NumFilesAndDirs matches the names of the remote folder against.</summary>
    Public Property ListPattern As String = "*"

    Public Event OnAbortCheck(ByVal sender As Object, ByVal args As AbortCheckEventArgs)
    Public Event OnPercentDone(ByVal sender As Object, ByVal args As PercentDoneEventArgs)

    Private m_Connected As Boolean
    Private m_RemoteDir As String = "/"
    Private m_ConnectFailReason As Integer
    Private m_LastErrorText As String = ""
    Private ReadOnly m_Log As New StringBuilder
    Private ReadOnly m_ListNames As New List(Of String)
    Private ReadOnly m_ListDates As New List(Of Date)
    Private ReadOnly m_ListIsDir As New List(Of Boolean)

    ''' <summary>Any string unlocks the component.</summary>
    Public Function UnlockComponent(ByVal unlockCode As String) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' 0 after a good Connect; else 1 empty hostname, 2 DNS lookup failed, 4 aborted, 5 internal
    ''' failure, 6 timed out, 7 rejected, 103 TLS handshake failed, 301 login failure.
    ''' </summary>
    Public ReadOnly Property ConnectFailReason As Integer
        Get
            Return m_ConnectFailReason
        End Get
    End Property

    Public ReadOnly Property LastErrorText As String
        Get
            Return m_LastErrorText
        End Get
    End Property

    ''' <summary>The commands sent and the replies received, bounded as the callers expect: past 3000
    ''' characters the first 1000 are dropped.</summary>
    Public ReadOnly Property SessionLog As String
        Get
            Return m_Log.ToString()
        End Get
    End Property

    Public Function Connect() As Boolean
        m_Connected = False
        m_RemoteDir = "/"
        m_ConnectFailReason = 0
        If String.IsNullOrEmpty(Hostname) OrElse Hostname.Trim.Length = 0 Then
            m_ConnectFailReason = 1
            SetError("Connect", "The hostname is empty.")
            Return False
        End If
        Log("Connecting to " & Hostname & ":" & Port.ToString & If(Passive, " (passive)", " (active)"))
        Try
            Using resp = Execute(RemoteUri("/"), WebRequestMethods.Ftp.ListDirectory)
                Log(resp.BannerMessage)
                Log(resp.WelcomeMessage)
            End Using
            m_Connected = True
            Return True
        Catch ex As WebException
            m_ConnectFailReason = FailReason(ex)
            SetError("Connect", ex)
            Return False
        Catch ex As Exception
            m_ConnectFailReason = 5
            SetError("Connect", ex)
            Return False
        End Try
    End Function

    Public Function Disconnect() As Boolean
        If m_Connected Then Log("Disconnected")
        m_Connected = False
        Return True
    End Function

    ''' <summary>No control connection stays open between commands, so there is nothing to clear.</summary>
    Public Function ClearControlChannel() As Boolean
        Return m_Connected
    End Function

    Public Function ChangeRemoteDir(ByVal relativeDirPath As String) As Boolean
        If Not CheckConnected("ChangeRemoteDir") Then Return False
        Dim sDir As String = CombinePath(relativeDirPath)
        If Not sDir.EndsWith("/") Then sDir &= "/"
        Try
            Using resp = Execute(RemoteUri(sDir), WebRequestMethods.Ftp.ListDirectory)
            End Using
            m_RemoteDir = sDir
            Return True
        Catch ex As Exception
            SetError("ChangeRemoteDir " & relativeDirPath, ex)
            Return False
        End Try
    End Function

    ''' <summary>Size in bytes of a remote file, or -1 when it cannot be had (e.g. no such file).</summary>
    Public Function GetSizeByName(ByVal filename As String) As Long
        If Not CheckConnected("GetSizeByName") Then Return -1
        Return RemoteSize(RemoteUri(CombinePath(filename)), "GetSizeByName " & filename)
    End Function

    Public Function GetLastModifiedTimeByName(ByVal filename As String) As Date
        If Not CheckConnected("GetLastModifiedTimeByName") Then Return Date.MinValue
        Try
            Using resp = Execute(RemoteUri(CombinePath(filename)), WebRequestMethods.Ftp.GetDateTimestamp)
                Return resp.LastModified
            End Using
        Catch ex As Exception
            SetError("GetLastModifiedTimeByName " & filename, ex)
            Return Date.MinValue
        End Try
    End Function

    ''' <summary>
    ''' Lists the current remote folder and keeps the entries whose names match ListPattern; returns
    ''' their count, or -1 when the listing fails. An entry whose modified time the server won't give
    ''' is a folder.
    ''' </summary>
    Public ReadOnly Property NumFilesAndDirs As Integer
        Get
            m_ListNames.Clear()
            m_ListDates.Clear()
            m_ListIsDir.Clear()
            If Not CheckConnected("NumFilesAndDirs") Then Return -1
            Dim names As New List(Of String)
            Try
                Using resp = Execute(RemoteUri(m_RemoteDir), WebRequestMethods.Ftp.ListDirectory)
                    Using rdr As New StreamReader(resp.GetResponseStream())
                        Do
                            Dim sLine As String = rdr.ReadLine()
                            If sLine Is Nothing Then Exit Do
                            sLine = sLine.Trim
                            ' Some servers answer NLST with the folder before each name.
                            If sLine.Contains("/") Then sLine = sLine.Substring(sLine.LastIndexOf("/"c) + 1)
                            If sLine.Length > 0 AndAlso sLine <> "." AndAlso sLine <> ".." Then names.Add(sLine)
                        Loop
                    End Using
                End Using
            Catch ex As Exception
                SetError("NumFilesAndDirs", ex)
                Return -1
            End Try
            Dim rxPattern As New Regex("^" & Regex.Escape(If(String.IsNullOrEmpty(ListPattern), "*", ListPattern)).Replace("\*", ".*").Replace("\?", ".") & "$", RegexOptions.IgnoreCase)
            For Each sName As String In names
                If Not rxPattern.IsMatch(sName) Then Continue For
                Dim dtm As Date = Date.MinValue
                Dim bIsDir As Boolean = False
                Try
                    Using resp = Execute(RemoteUri(m_RemoteDir & sName), WebRequestMethods.Ftp.GetDateTimestamp)
                        dtm = resp.LastModified
                    End Using
                Catch ex As WebException
                    bIsDir = True
                End Try
                m_ListNames.Add(sName)
                m_ListDates.Add(dtm)
                m_ListIsDir.Add(bIsDir)
            Next
            Return m_ListNames.Count
        End Get
    End Property

    Public Function GetFilename(ByVal index As Integer) As String
        Return m_ListNames(index)
    End Function

    Public Function GetIsDirectory(ByVal index As Integer) As Boolean
        Return m_ListIsDir(index)
    End Function

    Public Function GetLastModifiedTime(ByVal index As Integer) As Date
        Return m_ListDates(index)
    End Function

    Public Function PutFile(ByVal localFilename As String, ByVal remoteFilename As String) As Boolean
        If Not CheckConnected("PutFile") Then Return False
        Dim sLocal As String = LocalPath(localFilename)
        Try
            Using src As New FileStream(sLocal, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Dim req As FtpWebRequest = NewRequest(RemoteUri(CombinePath(remoteFilename)), WebRequestMethods.Ftp.UploadFile)
                req.ContentLength = src.Length
                Dim bDone As Boolean
                Using dst As Stream = req.GetRequestStream()
                    bDone = CopyWithEvents(src, dst, src.Length)
                End Using
                If Not bDone Then
                    req.Abort()
                    SetError("PutFile " & localFilename, "Aborted by application")
                    Return False
                End If
                Using resp = CType(req.GetResponse(), FtpWebResponse)
                    Log(resp.StatusDescription)
                End Using
            End Using
            Return True
        Catch ex As Exception
            SetError("PutFile " & localFilename, ex)
            Return False
        End Try
    End Function

    Public Function GetFile(ByVal remoteFilename As String, ByVal localFilename As String) As Boolean
        If Not CheckConnected("GetFile") Then Return False
        Dim uri As Uri = RemoteUri(CombinePath(remoteFilename))
        Try
            Dim lTotal As Long = RemoteSize(uri, "GetFile " & remoteFilename)
            Dim req As FtpWebRequest = NewRequest(uri, WebRequestMethods.Ftp.DownloadFile)
            Using resp = CType(req.GetResponse(), FtpWebResponse)
                Log(resp.StatusDescription)
                Using src As Stream = resp.GetResponseStream(), dst As New FileStream(LocalPath(localFilename), FileMode.Create, FileAccess.Write)
                    If Not CopyWithEvents(src, dst, lTotal) Then
                        req.Abort()
                        SetError("GetFile " & remoteFilename, "Aborted by application")
                        Return False
                    End If
                End Using
            End Using
            Return True
        Catch ex As Exception
            SetError("GetFile " & remoteFilename, ex)
            Return False
        End Try
    End Function

    ''' <summary>Writes LastErrorText to a file as a small XML document.</summary>
    Public Function SaveLastError(ByVal path As String) As Boolean
        Try
            File.WriteAllText(LocalPath(path), "<?xml version=""1.0"" encoding=""utf-8""?>" & vbLf & "<LastError>" & System.Security.SecurityElement.Escape(m_LastErrorText) & "</LastError>" & vbLf)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>Leaves the object usable: a later Connect starts a new session.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Disconnect()
    End Sub

    ' ---- helpers ----

    Private Function CheckConnected(ByVal sWhat As String) As Boolean
        If m_Connected Then Return True
        SetError(sWhat, "Not connected to an FTP server.")
        Return False
    End Function

    ''' <summary>A path starting with / is from the login folder; any other is from the current remote folder.</summary>
    Private Function CombinePath(ByVal sPath As String) As String
        sPath = If(sPath, "").Replace("\"c, "/"c)
        If sPath.StartsWith("/") Then Return sPath
        Return m_RemoteDir & sPath
    End Function

    Private Function RemoteUri(ByVal sPath As String) As Uri
        Return New UriBuilder(Uri.UriSchemeFtp, Hostname.Trim, Port, sPath).Uri
    End Function

    Private Shared Function LocalPath(ByVal sPath As String) As String
        If Path.DirectorySeparatorChar = "/"c Then Return sPath.Replace("\"c, "/"c)
        Return sPath
    End Function

    Private Function NewRequest(ByVal uri As Uri, ByVal sMethod As String) As FtpWebRequest
        Dim req As FtpWebRequest = CType(WebRequest.Create(uri), FtpWebRequest)
        req.Method = sMethod
        req.Credentials = New NetworkCredential(Username, Password)
        req.UsePassive = Passive
        req.EnableSsl = AuthTls OrElse Ssl
        req.UseBinary = True
        req.KeepAlive = False
        req.Proxy = Nothing
        If ConnectTimeout > 0 Then req.Timeout = ConnectTimeout * 1000
        If ReadTimeout > 0 Then req.ReadWriteTimeout = ReadTimeout * 1000
        Log(sMethod & " " & uri.AbsolutePath)
        Return req
    End Function

    Private Function Execute(ByVal uri As Uri, ByVal sMethod As String) As FtpWebResponse
        Dim resp As FtpWebResponse = CType(NewRequest(uri, sMethod).GetResponse(), FtpWebResponse)
        Log(resp.StatusDescription)
        Return resp
    End Function

    ''' <summary>
    ''' Copies a transfer in blocks, raising OnPercentDone as the whole percent changes and
    ''' OnAbortCheck every HeartbeatMs; False when the application aborts.
    ''' </summary>
    Private Function CopyWithEvents(ByVal src As Stream, ByVal dst As Stream, ByVal lTotal As Long) As Boolean
        Dim buf(65535) As Byte
        Dim lDone As Long = 0
        Dim iLastPercent As Integer = -1
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do
            Dim n As Integer = src.Read(buf, 0, buf.Length)
            If n <= 0 Then Exit Do
            dst.Write(buf, 0, n)
            lDone += n
            If EnableEvents Then
                If lTotal > 0 Then
                    Dim iPercent As Integer = CInt(Math.Min(100L, lDone * 100L \ lTotal))
                    If iPercent <> iLastPercent Then
                        iLastPercent = iPercent
                        RaiseEvent OnPercentDone(Me, New PercentDoneEventArgs(iPercent))
                    End If
                End If
                If HeartbeatMs > 0 AndAlso sw.ElapsedMilliseconds >= HeartbeatMs Then
                    sw.Restart()
                    Dim args As New AbortCheckEventArgs
                    RaiseEvent OnAbortCheck(Me, args)
                    If args.Abort Then Return False
                End If
            End If
        Loop
        Return True
    End Function

    ''' <summary>
    ''' SIZE, or where the server refuses it (some do in ASCII mode, and FtpWebRequest sends no TYPE
    ''' before it) the size column of the file's LIST line; -1 when neither gives it.
    ''' </summary>
    Private Function RemoteSize(ByVal uri As Uri, ByVal sWhat As String) As Long
        Try
            Using resp = Execute(uri, WebRequestMethods.Ftp.GetFileSize)
                If resp.ContentLength >= 0 Then Return resp.ContentLength
            End Using
        Catch ex As WebException
        End Try
        Try
            Using resp = Execute(uri, WebRequestMethods.Ftp.ListDirectoryDetails)
                Using rdr As New StreamReader(resp.GetResponseStream())
                    Dim sLine As String = rdr.ReadLine()
                    ' Unix form: "-rw-r--r-- 1 owner group 1234 Jan 01 12:00 name"; DOS form: "01-01-20 12:00PM 1234 name".
                    Dim m As Match = Regex.Match(If(sLine, ""), "^(?:-\S{9}\S*\s+\d+\s+\S+\s+\S+|\d\d-\d\d-\d\d\s+\S+)\s+(\d+)\s")
                    If m.Success Then Return Long.Parse(m.Groups(1).Value)
                End Using
            End Using
            SetError(sWhat, "The server gave no size for this file.")
        Catch ex As Exception
            SetError(sWhat, ex)
        End Try
        Return -1
    End Function

    Private Shared Function FailReason(ByVal ex As WebException) As Integer
        Select Case ex.Status
            Case WebExceptionStatus.NameResolutionFailure
                Return 2
            Case WebExceptionStatus.Timeout
                Return 6
            Case WebExceptionStatus.RequestCanceled
                Return 4
            Case WebExceptionStatus.SecureChannelFailure, WebExceptionStatus.TrustFailure
                Return 103
            Case WebExceptionStatus.ProtocolError
                Dim resp As FtpWebResponse = TryCast(ex.Response, FtpWebResponse)
                If resp IsNot Nothing AndAlso resp.StatusCode = FtpStatusCode.NotLoggedIn Then Return 301
                Return 7
            Case Else
                Return 7
        End Select
    End Function

    Private Sub SetError(ByVal sWhat As String, ByVal ex As Exception)
        Dim sText As String = ex.Message
        Dim wex As WebException = TryCast(ex, WebException)
        If wex IsNot Nothing Then
            Dim resp As FtpWebResponse = TryCast(wex.Response, FtpWebResponse)
            If resp IsNot Nothing AndAlso Not String.IsNullOrEmpty(resp.StatusDescription) Then sText &= vbCrLf & resp.StatusDescription.Trim
        End If
        SetError(sWhat, sText)
    End Sub

    Private Sub SetError(ByVal sWhat As String, ByVal sText As String)
        m_LastErrorText = sWhat & ": " & sText
        Log(m_LastErrorText)
    End Sub

    Private Sub Log(ByVal sText As String)
        If Not KeepSessionLog OrElse String.IsNullOrEmpty(sText) Then Return
        m_Log.Append(sText.TrimEnd()).Append(vbCrLf)
        If m_Log.Length > 3000 Then m_Log.Remove(0, 1000)
    End Sub
End Class
