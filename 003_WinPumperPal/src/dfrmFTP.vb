''' <summary>
''' Modal dialog for one FTP action per showing. Set the properties before showing it: Load copies
''' the title, host and user into the form. The outcome comes back as DialogResult Yes or No and
''' through FTPSuccess.
''' </summary>
Public Class dfrmFTP

    ''' <summary>
    ''' WithEvents is required for the Handles clauses below to receive Chilkat progress and abort
    ''' events. Each object is reused by every method of this form.
    ''' </summary>
    Private WithEvents ftp As New Chilkat.Ftp2
    Private WithEvents zip As New Chilkat.Zip
    ''' <summary>
    ''' Only ever set to True in this form. After Abort is pressed, every later ftp or zip abort
    ''' check on this instance aborts.
    ''' </summary>
    Dim AbortButtonPressed As Boolean
    Dim success2 As Boolean
    ''' <summary>
    ''' Concatenated with no separator, so sUserFolder must already end with one. The same applies
    ''' to the FTPLastError.xml and FTPSessionLog.txt paths.
    ''' </summary>
    Dim LogFileSpec As String = sUserFolder & "FTP.txt"

    Private m_Title As String
    Private m_FTPLocalFilename As String
    Private m_FTPRemoteFilename As String
    ''' <summary>
    ''' Nothing for a Date is its default value, DateTime.MinValue. Callers see that value until a
    ''' download reads the remote time.
    ''' </summary>
    Private m_FTPRemoteFileDate As Date = Nothing
    Private m_FTPRemoteFilespec As String
    ''' <summary>
    ''' Used by List and DownloadLast as the server-side filter for the listing.
    ''' </summary>
    Private m_FTPRemoteListPattern As String
    Private m_FTPHostName As String
    Private m_FTPUsername As String
    Private m_FTPPassword As String
    Private m_FTPPort As Integer
    Private m_FTPPassive As Boolean
    Private m_FTPInitialFolder As String
    Private m_FTPSecure As Boolean
    Private m_FTPAction As FTPAction
    Private m_FTPSuccess As Boolean
    Private m_ZipFile As Boolean
    Private m_ZipFileName As String
    Private m_ZipFilePattern As String
    Private m_ZipUnzipFolder As String
    ''' <summary>
    ''' Used by Zip2 only when ZipFilePattern is Nothing. It must then be set, since Zip2 reads its
    ''' Count.
    ''' </summary>
    Private m_ZipFileSpecs As ArrayList
    Private m_FTPLocalFolder As String

    ''' <summary>
    ''' Properties are read here, so they must be set before the form is shown. Later changes do not
    ''' reach these text boxes.
    ''' </summary>
    Private Sub dfrmFTP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Text = m_Title
        txtHostname.Text = m_FTPHostName
        txtUsername.Text = m_FTPUsername
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' All work starts here rather than in Load so the form is already visible when transfers
    ''' begin. Everything runs on the UI thread. The window stays responsive only through the
    ''' DoEvents calls and the Chilkat event handlers.
    ''' </summary>
    Private Sub dfrmFTP_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim xy As Point
        Select Case m_FTPAction
            Case FTPAction.DownloadLast
                Panel2.Visible = False
                xy.X = 104
                xy.Y = 11
                Panel1.Location = xy
                Panel1.Visible = True
                ' On DownloadLast and Download with ZipFile set, the downloaded file itself is the
                ' archive to extract.
                If DownloadLast() Then
                    If m_ZipFile Then
                        m_ZipFileName = m_FTPLocalFilename
                        If Unzip2() Then
                            m_FTPSuccess = True
                        Else
                            m_FTPSuccess = False
                        End If
                    Else
                        m_FTPSuccess = True
                    End If
                Else
                    m_FTPSuccess = False
                End If

            Case FTPAction.Download
                Panel2.Visible = False
                xy.X = 104
                xy.Y = 11
                Panel1.Location = xy
                Panel1.Visible = True
                If Download() Then
                    If m_ZipFile Then
                        m_ZipFileName = m_FTPLocalFilename
                        If Unzip2() Then
                            m_FTPSuccess = True
                        Else
                            m_FTPSuccess = False
                        End If
                    Else
                        m_FTPSuccess = True
                    End If
                Else
                    m_FTPSuccess = False
                End If

            Case FTPAction.Upload
                Panel2.Visible = False
                xy.X = 104
                xy.Y = 11
                Panel1.Location = xy
                Panel1.Visible = True
                If m_ZipFile Then
                    ' Zip2 writes the archive to m_ZipFileName. The upload source becomes that
                    ' archive, and the remote name is just its file-name part, e.g.
                    ' "C:\Out\report.zip" goes up as "report.zip" in the initial folder.
                    If Zip2() Then
                        m_FTPLocalFilename = m_ZipFileName
                        m_FTPRemoteFilename = GetFileName(m_ZipFileName)
                        ' Answering No skips the upload but still reports success. The caller then
                        ' treats the send as done.
                        If bIDE Or bPromptForReportSend Then
                            r = YesNoQuestionMsg("Want to transfer file?", "", MessageBoxDefaultButton.Button1)
                            If r = DialogResult.No Then
                                m_FTPSuccess = True
                            Else
                                If Upload() Then
                                    m_FTPSuccess = True
                                Else
                                    m_FTPSuccess = False
                                End If
                            End If
                        Else
                            If Upload() Then
                                m_FTPSuccess = True
                            Else
                                m_FTPSuccess = False
                            End If
                        End If
                    Else
                        m_FTPSuccess = False
                    End If
                Else
                    ' Without zipping, the caller must have set both FTPLocalFilename and
                    ' FTPRemoteFilename.
                    If Upload() Then
                        m_FTPSuccess = True
                    Else
                        m_FTPSuccess = False
                    End If
                End If

            ' List leaves the dialog open: it returns before DialogResult is set. The result is
            ' decided later by btnRetrieve_Click or btnCancel_Click.
            Case FTPAction.List
                Panel1.Visible = False
                xy.X = 12
                xy.Y = 11
                Panel2.Location = xy
                Panel2.Visible = True
                List2()
                Return
        End Select

        ' For a dialog shown modally, setting DialogResult already ends it. Close follows for the
        ' non-modal case.
        If m_FTPSuccess Then
            DialogResult = DialogResult.Yes
        Else
            DialogResult = DialogResult.No
        End If

        Close()

    End Sub

    ''' <summary>
    ''' Connects, uploads m_FTPLocalFilename to the initial folder under m_FTPRemoteFilename, and
    ''' disconnects. Every failure shows a message and returns False.
    ''' </summary>
    Private Function Upload() As Boolean
        ProgressBar1.Value = 0
        ToolStripStatusLabel1.Text = "Initializing"
        Application.DoEvents()

        ' Unlocking must succeed before any other Ftp2 call. A failure stops before any connection
        ' is attempted.
        success2 = ftp.UnlockComponent("YOUR_CHILKAT_FTP_UNLOCK_CODE")
        If Not success2 Then
            ErrMsg(ftp.LastErrorText, "")
            Return False
        End If

        ToolStripStatusLabel1.Text = "Initialization Successful"
        Application.DoEvents()

        ' Ftp2 depends on 2 other objects: A TCP object and an SSL (Schannel) object.
        ' These dependent objects are internal to the Ftp2 object.  However, the application
        ' can gain access to these dependent objects for the purposes of setting properties
        ' or calling methods. 
        ftp.KeepSessionLog = True
        ftp.Port = m_FTPPort
        ftp.Passive = m_FTPPassive

        ' Explicit TLS is also known as "AUTH TLS" where the client issues 
        ' an FTP "AUTH TLS" in the control channel to kick-off the TLS (or SSL) negotiation.
        If m_FTPSecure Then
            ' AuthTls upgrades the plain control connection with AUTH TLS. Ssl False means no
            ' implicit TLS from the first byte.
            ftp.AuthTls = True
            ftp.Ssl = False
        End If

        ftp.Hostname = m_FTPHostName
        ftp.Username = m_FTPUsername
        ftp.Password = m_FTPPassword
        ' Keep a cumulative log of the session history.  The length of the log is automatically
        ' bounded.  If the log exceeds 3000 characters, the first 1000 characters are
        ' automatically truncated.
        ftp.KeepSessionLog = True

        ' Make sure heartbeat events are enabled so we can show smooth progress in the progress bar.
        ftp.EnableEvents = True
        ' Heartbeats every 100 ms drive both the abort check and progress updates during blocking
        ' calls.
        ftp.HeartbeatMs = 100

        ' Don't allo expired SSL certificates, don't allow certs from non-trusted CA's.
        ftp.RequireSslCertVerify = True

        ' ConnectTimeout and ReadTimeout are in seconds and IdleTimeoutMs is in milliseconds, so
        ' 30000 ms matches the 30 s values. Uploads get 30 s; the other methods use 20 s.
        ftp.ConnectTimeout = 30
        ftp.IdleTimeoutMs = 30000
        ftp.ReadTimeout = 30

        ToolStripStatusLabel1.Text = "Connecting"
        Application.DoEvents()

        success2 = ftp.Connect()
        If Not success2 Then

            If bDebug Then
                ftp.SaveLastError(sUserFolder & "FTPLastError.xml")
                Dim x As String = ftp.SessionLog
                bResult = SaveTextToFile(x, sUserFolder & "FTPSessionLog.txt", True, "")
            End If

            ' The code is always printed with its text, e.g. "Connect Failed Reason = 6 Connect
            ' Timed Out". Codes not listed show "Unknown" but keep their number.
            Dim FailedReason As Int64
            FailedReason = ftp.ConnectFailReason
            Dim Reason As String = ""
            Select Case FailedReason
                Case 1
                    Reason = "Empty hostname"
                Case 2
                    Reason = "DNS lookup failed"
                Case 3
                    Reason = "DNS timeout"
                Case 4
                    Reason = "Aborted by application"
                Case 5
                    Reason = "Internal failure"
                Case 6
                    Reason = "Connect Timed Out"
                Case 7
                    Reason = "Connect Rejected (or failed for some other reason)"
                Case 100
                    Reason = "Internal schannel error"
                Case 101
                    Reason = "Failed to create credentials"
                Case 102
                    Reason = "Failed to send initial message to proxy"
                Case 103
                    Reason = "Handshake failed"
                Case 104
                    Reason = "Failed to obtain remote certificate"
                Case 300
                    Reason = "Asynch op in progress"
                Case 301
                    Reason = "Login failure"
                Case Else
                    Reason = "Unknown"
            End Select
            ErrMsg("Connect Failed Reason = " & FailedReason.ToString.Trim & " " & Reason, "")
            Return False
        End If

        ToolStripStatusLabel1.Text = "Connection Successful"
        Application.DoEvents()
        If m_FTPSecure Then
            ' Clear the control channel so we don't get a timeout.  It is possible for an FTP server to timeout the control
            ' channel (the command channel) if a file download or upload runs for too long a period of time and no commands
            ' are sent over the control channel during the duration of the file transfer.  To avoid this, simply periodically
            ' call the ClearControlChannel method.
            ftp.ClearControlChannel()
        End If

        ToolStripStatusLabel1.Text = "Uploading " & m_FTPLocalFilename
        Application.DoEvents()

        ' The remote path is the initial folder joined to the remote name by AddForwardSlash, so
        ' the upload does not depend on the current remote directory.
        success2 = ftp.PutFile(m_FTPLocalFilename, AddForwardSlash(m_FTPInitialFolder) & m_FTPRemoteFilename)
        If Not success2 Then
            ErrMsg(ftp.LastErrorText, "")
            If bDebug Then
                ftp.SaveLastError(sUserFolder & "FTPLastError.xml")
                Dim x As String = ftp.SessionLog
                bResult = SaveTextToFile(x, sUserFolder & "FTPSessionLog.txt", True, "")
            End If
            ftp.Dispose()
            Return False
        End If

        ftp.Disconnect()
        If bDebug Then
            Dim y As String = ftp.SessionLog
            bResult = SaveTextToFile(y, sUserFolder & "FTPSessionLog.txt", True, "")
        End If
        ' Reset so the bar does not stay full for the next step.
        ProgressBar1.Value = 0
        Return True
    End Function

    ''' <summary>
    ''' Requires FTPRemoteFilename (relative to the initial folder) and FTPLocalFilename to be set.
    ''' The Download action and btnRetrieve_Click call it; the DownloadLast action goes through DownloadLast.
    ''' </summary>
    Private Function Download() As Boolean
        Dim RemoteFileSize As Int64
        ProgressBar1.Value = 0
        ToolStripStatusLabel1.Text = "Initializing"
        Application.DoEvents()

        success2 = ftp.UnlockComponent("YOUR_CHILKAT_FTP_UNLOCK_CODE")
        If Not success2 Then
            ErrMsg(ftp.LastErrorText, "")
            Return False
        End If

        ToolStripStatusLabel1.Text = "Initialization Successful"
        Application.DoEvents()

        ' Ftp2 depends on 2 other objects: A TCP object and an SSL (Schannel) object.
        ' These dependent objects are internal to the Ftp2 object.  However, the application
        ' can gain access to these dependent objects for the purposes of setting properties
        ' or calling methods.
        ftp.KeepSessionLog = True
        ftp.Port = m_FTPPort
        ftp.Passive = m_FTPPassive

        ' Explicit TLS is also known as "AUTH TLS" where the client issues 
        ' an FTP "AUTH TLS" in the control channel to kick-off the TLS (or SSL) negotiation.
        If m_FTPSecure Then
            ftp.AuthTls = True
            ftp.Ssl = False
        End If

        ftp.Hostname = m_FTPHostName
        ftp.Username = m_FTPUsername
        ftp.Password = m_FTPPassword
        ' Keep a cumulative log of the session history.  The length of the log is automatically
        ' bounded.  If the log exceeds 3000 characters, the first 1000 characters are
        ' automatically truncated.
        ftp.KeepSessionLog = True

        ' Make sure heartbeat events are enabled so we can show smooth progress in the progress bar.
        ftp.EnableEvents = True
        ftp.HeartbeatMs = 100

        ' Don't allow expired SSL certificates, don't allow certs from non-trusted CA's.
        ftp.RequireSslCertVerify = True

        ftp.ConnectTimeout = 20
        ftp.IdleTimeoutMs = 20000
        ftp.ReadTimeout = 20

        ToolStripStatusLabel1.Text = "Connecting"
        Application.DoEvents()

        success2 = ftp.Connect()
        If Not success2 Then

            If bDebug Then
                ftp.SaveLastError(sUserFolder & "FTPLastError.xml")
                Dim x As String = ftp.SessionLog
                bResult = SaveTextToFile(x, sUserFolder & "FTPSessionLog.txt", True, "")
            End If

            Dim FailedReason As Int64
            FailedReason = ftp.ConnectFailReason
            Dim Reason As String = ""
            Select Case FailedReason
                Case 1
                    Reason = "Empty hostname"
                Case 2
                    Reason = "DNS lookup failed"
                Case 3
                    Reason = "DNS timeout"
                Case 4
                    Reason = "Aborted by application"
                Case 5
                    Reason = "Internal failure"
                Case 6
                    Reason = "Connect Timed Out"
                Case 7
                    Reason = "Connect Rejected (or failed for some other reason)"
                Case 100
                    Reason = "Internal schannel error"
                Case 101
                    Reason = "Failed to create credentials"
                Case 102
                    Reason = "Failed to send initial message to proxy"
                Case 103
                    Reason = "Handshake failed"
                Case 104
                    Reason = "Failed to obtain remote certificate"
                Case 300
                    Reason = "Asynch op in progress"
                Case 301
                    Reason = "Login failure"
                Case Else
                    Reason = "Unknown"
            End Select
            ErrMsg("Connect Failed Reason = " & FailedReason.ToString.Trim & " " & Reason, "")
            Return False
        End If

        ToolStripStatusLabel1.Text = "Connection Successful"
        Application.DoEvents()
        ' Get the size of the remote file in bytes.
        RemoteFileSize = ftp.GetSizeByName(AddForwardSlash(m_FTPInitialFolder) & m_FTPRemoteFilename)
        If RemoteFileSize < 0 Then
            ErrMsg("File does not exist on FTP site", "")
            Application.DoEvents()
            ftp.Dispose()
            Return False
        End If

        ' Read before the transfer and exposed through FTPRemoteFileDate once the dialog closes.
        m_FTPRemoteFileDate = ftp.GetLastModifiedTimeByName(AddForwardSlash(m_FTPInitialFolder) & m_FTPRemoteFilename)

        If m_FTPSecure Then
            ' Clear the control channel so we don't get a timeout.  It is possible for an FTP server to timeout the control
            ' channel (the command channel) if a file download or upload runs for too long a period of time and no commands
            ' are sent over the control channel during the duration of the file transfer.  To avoid this, simply periodically
            ' call the ClearControlChannel method.
            ftp.ClearControlChannel()
        End If

        ToolStripStatusLabel1.Text = "Downloading " & m_FTPRemoteFilename
        Application.DoEvents()

        ' Download addresses the file by full remote path without changing directory. DownloadLast
        ' uses a bare name because it has already changed into the folder.
        success2 = ftp.GetFile(AddForwardSlash(m_FTPInitialFolder) & m_FTPRemoteFilename, m_FTPLocalFilename)
        If Not success2 Then
            If bDebug Then
                ftp.SaveLastError(sUserFolder & "FTPLastError.xml")
                Dim x As String = ftp.SessionLog
                bResult = SaveTextToFile(x, sUserFolder & "FTPSessionLog.txt", True, "")
            End If
            ErrMsg(ftp.LastErrorText, "")
            ftp.Dispose()
            Return False
        End If

        ftp.Disconnect()
        If bDebug Then ftp.SaveLastError(sUserFolder & "FTPLastError.xml")
        ProgressBar1.Value = 0
        Application.DoEvents()

        Return True

    End Function

    ''' <summary>
    ''' Fills ListBox1 with the matching file names for the user to pick from. Returns False on
    ''' unlock, connect, folder or listing failure.
    ''' </summary>
    Private Function List2() As Boolean
        Try
            Dim FilenameCount As Int64
            Dim i As Int64
            ProgressBar1.Value = 0
            ToolStripStatusLabel1.Text = "Initializing"
            Application.DoEvents()

            success2 = ftp.UnlockComponent("YOUR_CHILKAT_FTP_UNLOCK_CODE")
            If Not success2 Then
                ErrMsg(ftp.LastErrorText, "")
                Return False
            End If

            ToolStripStatusLabel1.Text = "Initialization Successful"
            Application.DoEvents()

            ' Ftp2 depends on 2 other objects: A TCP object and an SSL (Schannel) object.
            ' These dependent objects are internal to the Ftp2 object.  However, the application
            ' can gain access to these dependent objects for the purposes of setting properties
            ' or calling methods.
            ftp.KeepSessionLog = True
            ftp.Port = m_FTPPort
            ftp.Passive = m_FTPPassive

            ' Explicit TLS is also known as "AUTH TLS" where the client issues 
            ' an FTP "AUTH TLS" in the control channel to kick-off the TLS (or SSL) negotiation.
            If m_FTPSecure Then
                ftp.AuthTls = True
                ftp.Ssl = False
            End If

            ftp.Hostname = m_FTPHostName
            ftp.Username = m_FTPUsername
            ftp.Password = m_FTPPassword
            ' Keep a cumulative log of the session history.  The length of the log is automatically
            ' bounded.  If the log exceeds 3000 characters, the first 1000 characters are
            ' automatically truncated.
            ftp.KeepSessionLog = True

            ' Make sure heartbeat events are enabled so we can show smooth progress in the progress bar.
            ftp.EnableEvents = True
            ftp.HeartbeatMs = 100

            ' Don't allo expired SSL certificates, don't allow certs from non-trusted CA's.
            ftp.RequireSslCertVerify = True

            ftp.ConnectTimeout = 20
            ftp.IdleTimeoutMs = 20000
            ftp.ReadTimeout = 20

            ToolStripStatusLabel1.Text = "Connecting"
            Application.DoEvents()

            success2 = ftp.Connect()
            If Not success2 Then

                If bDebug Then
                    ftp.SaveLastError(sUserFolder & "FTPLastError.xml")
                    Dim x As String = ftp.SessionLog
                    bResult = SaveTextToFile(x, sUserFolder & "FTPSessionLog.txt", True, "")
                End If

                Dim FailedReason As Int64
                FailedReason = ftp.ConnectFailReason
                Dim Reason As String = ""
                Select Case FailedReason
                    Case 1
                        Reason = "Empty hostname"
                    Case 2
                        Reason = "DNS lookup failed"
                    Case 3
                        Reason = "DNS timeout"
                    Case 4
                        Reason = "Aborted by application"
                    Case 5
                        Reason = "Internal failure"
                    Case 6
                        Reason = "Connect Timed Out"
                    Case 7
                        Reason = "Connect Rejected (or failed for some other reason)"
                    Case 100
                        Reason = "Internal schannel error"
                    Case 101
                        Reason = "Failed to create credentials"
                    Case 102
                        Reason = "Failed to send initial message to proxy"
                    Case 103
                        Reason = "Handshake failed"
                    Case 104
                        Reason = "Failed to obtain remote certificate"
                    Case 300
                        Reason = "Asynch op in progress"
                    Case 301
                        Reason = "Login failure"
                    Case Else
                        Reason = "Unknown"
                End Select
                ErrMsg("Connect Failed Reason = " & FailedReason.ToString.Trim & " " & Reason, "")
                Return False
            End If
            ToolStripStatusLabel1.Text = "Connection Successful"
            Application.DoEvents()

            ' Listing and the later bare-name GetFile are both relative to this folder, so this
            ' must come first.
            success2 = ftp.ChangeRemoteDir(m_FTPInitialFolder)
            If Not success2 Then
                ErrMsg(ftp.LastErrorText, "")
                ftp.Dispose()
                Return False
            End If

            ' Set the ListPattern to get a directory listing of only the matching files.
            ftp.ListPattern = m_FTPRemoteListPattern

            ' Get the number of files and directories based on the current ListPattern.
            FilenameCount = ftp.NumFilesAndDirs
            ' A negative count means the listing itself failed. Zero means nothing matched.
            If FilenameCount < 0 Then
                ErrMsg(ftp.LastErrorText, "")
                ftp.Disconnect()
                Return False
            End If

            ' Iterate over each file and add it to the list.
            ListBox1.Items.Clear()
            If FilenameCount > 0 Then
                For i = 0 To FilenameCount - 1
                    ' Only add the entry if this is a file (not a directory)
                    If Not ftp.GetIsDirectory(i) Then
                        ListBox1.Items.Add(ftp.GetFilename(i))

                    End If

                Next

            Else
                ErrMsg("No files exist on FTP site", "")
                Application.DoEvents()
                ftp.Dispose()
                DialogResult = Windows.Forms.DialogResult.No
                Close()
                Return False
            End If

            ' No sort is done here, so the preselected item is the last one in server order. It is
            ' preselected so Retrieve works without a click.
            If ListBox1.Items.Count > 0 Then ListBox1.SelectedIndex = ListBox1.Items.Count - 1

            If m_FTPSecure Then
                ' Clear the control channel so we don't get a timeout.  It is possible for an FTP server to timeout the control
                ' channel (the command channel) if a file download or upload runs for too long a period of time and no commands
                ' are sent over the control channel during the duration of the file transfer.  To avoid this, simply periodically
                ' call the ClearControlChannel method.
                ftp.ClearControlChannel()
            End If
            ' The session ends after listing. Retrieve reconnects through Download.
            ftp.Disconnect()
            If bDebug Then ftp.SaveLastError(sUserFolder & "FTPLastError.xml")
            ProgressBar1.Value = 0
            Application.DoEvents()
            Return True
        Catch ex As Exception
            ErrMsg(ex.Message, "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Picks the "newest" file by sorting names, not by modified time. ArrayList.Sort uses the
    ''' default string comparer, so order is by name. With a fixed prefix and the YYMMDD suffix
    ''' shown on the form, a later day sorts after an earlier one within the same century.
    ''' </summary>
    Private Function DownloadLast() As Boolean
        Dim FilenameCount As Int64
        Dim i As Int64

        ProgressBar1.Value = 0
        ToolStripStatusLabel1.Text = "Initializing"
        Application.DoEvents()

        success2 = ftp.UnlockComponent("YOUR_CHILKAT_FTP_UNLOCK_CODE")
        If Not success2 Then
            ErrMsg(ftp.LastErrorText, "")
            Return False
        End If

        ToolStripStatusLabel1.Text = "Initialization Successful"
        Application.DoEvents()

        ' Ftp2 depends on 2 other objects: A TCP object and an SSL (Schannel) object.
        ' These dependent objects are internal to the Ftp2 object.  However, the application
        ' can gain access to these dependent objects for the purposes of setting properties
        ' or calling methods.
        ftp.KeepSessionLog = True
        ftp.Port = m_FTPPort
        ftp.Passive = m_FTPPassive

        ' Explicit TLS is also known as "AUTH TLS" where the client issues 
        ' an FTP "AUTH TLS" in the control channel to kick-off the TLS (or SSL) negotiation.
        If m_FTPSecure Then
            ftp.AuthTls = True
            ftp.Ssl = False
        End If

        ftp.Hostname = m_FTPHostName
        ftp.Username = m_FTPUsername
        ftp.Password = m_FTPPassword
        ' Keep a cumulative log of the session history.  The length of the log is automatically
        ' bounded.  If the log exceeds 3000 characters, the first 1000 characters are
        ' automatically truncated.
        ftp.KeepSessionLog = True

        ' Make sure heartbeat events are enabled so we can show smooth progress in the progress bar.
        ftp.EnableEvents = True
        ftp.HeartbeatMs = 100

        ' Don't allo expired SSL certificates, don't allow certs from non-trusted CA's.
        ftp.RequireSslCertVerify = True

        ftp.ConnectTimeout = 20
        ftp.IdleTimeoutMs = 20000
        ftp.ReadTimeout = 20

        ToolStripStatusLabel1.Text = "Connecting"
        Application.DoEvents()

        success2 = ftp.Connect()
        If Not success2 Then

            If bDebug Then
                ftp.SaveLastError(sUserFolder & "FTPLastError.xml")
                Dim x As String = ftp.SessionLog
                bResult = SaveTextToFile(x, sUserFolder & "FTPSessionLog.txt", True, "")
            End If

            Dim FailedReason As Int64
            FailedReason = ftp.ConnectFailReason
            Dim Reason As String = ""
            Select Case FailedReason
                Case 1
                    Reason = "Empty hostname"
                Case 2
                    Reason = "DNS lookup failed"
                Case 3
                    Reason = "DNS timeout"
                Case 4
                    Reason = "Aborted by application"
                Case 5
                    Reason = "Internal failure"
                Case 6
                    Reason = "Connect Timed Out"
                Case 7
                    Reason = "Connect Rejected (or failed for some other reason)"
                Case 100
                    Reason = "Internal schannel error"
                Case 101
                    Reason = "Failed to create credentials"
                Case 102
                    Reason = "Failed to send initial message to proxy"
                Case 103
                    Reason = "Handshake failed"
                Case 104
                    Reason = "Failed to obtain remote certificate"
                Case 300
                    Reason = "Asynch op in progress"
                Case 301
                    Reason = "Login failure"
                Case Else
                    Reason = "Unknown"
            End Select
            ErrMsg("Connect Failed Reason = " & FailedReason.ToString.Trim & " " & Reason, "")
            Return False
        End If

        ToolStripStatusLabel1.Text = "Connection Successful"
        Application.DoEvents()

        success2 = ftp.ChangeRemoteDir(m_FTPInitialFolder)
        If Not success2 Then
            ErrMsg(ftp.LastErrorText, "")
            ftp.Dispose()
            Return False
        End If

        ' Set the ListPattern to get a directory listing of only the matching files.
        ftp.ListPattern = m_FTPRemoteListPattern

        ' Get the number of files and directories based on the current ListPattern.
        FilenameCount = ftp.NumFilesAndDirs
        If FilenameCount < 0 Then
            ErrMsg(ftp.LastErrorText, "")
            ftp.Disconnect()
            Return False
        End If

        ' Iterate over each file and add it to the list.
        Dim FileList As New ArrayList
        Dim FileDateList As New ArrayList
        If FilenameCount > 0 Then
            For i = 0 To FilenameCount - 1
                ' Only add the entry if this is a file (not a directory)
                If Not ftp.GetIsDirectory(i) Then
                    FileList.Add(ftp.GetFilename(i))
                    FileDateList.Add(ftp.GetLastModifiedTime(i))
                End If

            Next

        End If

        If FileList.Count > 0 Then
            Dim UnsortedList As New ArrayList(FileList)
            FileList.Sort()
            m_FTPRemoteFilename = FileList(FileList.Count - 1)
            ' The name comes from the server listing and is joined onto the local folder next.
            ' Rejecting anything that is not a bare file name keeps the local path inside
            ' m_FTPLocalFolder.
            If Not IsPlainFileName(m_FTPRemoteFilename) Then
                ErrMsg("Invalid file name on FTP site", "")
                Application.DoEvents()
                ftp.Dispose()
                Return False
            End If
            ' Local target is the local folder plus the server name, e.g. "C:\In" and "report.zip"
            ' give "C:\In\report.zip".
            m_FTPLocalFilename = AddBackSlash(m_FTPLocalFolder) & m_FTPRemoteFilename
            m_FTPRemoteFileDate = FileDateList(UnsortedList.IndexOf(m_FTPRemoteFilename))

            If m_FTPSecure Then
                ' Clear the control channel so we don't get a timeout.  It is possible for an FTP server to timeout the control
                ' channel (the command channel) if a file download or upload runs for too long a period of time and no commands
                ' are sent over the control channel during the duration of the file transfer.  To avoid this, simply periodically
                ' call the ClearControlChannel method.
                ftp.ClearControlChannel()
            End If

            ToolStripStatusLabel1.Text = "Downloading " & m_FTPRemoteFilename
            Application.DoEvents()

            ' A bare name works here only because ChangeRemoteDir already made m_FTPInitialFolder
            ' the current remote directory.
            success2 = ftp.GetFile(m_FTPRemoteFilename, m_FTPLocalFilename)
            If Not success2 Then
                If bDebug Then
                    ftp.SaveLastError(sUserFolder & "FTPLastError.xml")
                    Dim x As String = ftp.SessionLog
                    bResult = SaveTextToFile(x, sUserFolder & "FTPSessionLog.txt", True, "")
                End If
                ErrMsg(ftp.LastErrorText, "")
                ftp.Dispose()
                Return False
            End If

            ftp.Disconnect()
            If bDebug Then ftp.SaveLastError(sUserFolder & "FTPLastError.xml")
            ProgressBar1.Value = 0
            Application.DoEvents()

            Return True
        Else
            ErrMsg("No files exist on FTP site", "")
            Application.DoEvents()
            ftp.Dispose()
            Return False
        End If

    End Function

    ''' <summary>
    ''' Builds a new archive at m_ZipFileName from ZipFilePattern if set, otherwise from every entry
    ''' in ZipFileSpecs. Nothing reaches disk until WriteZipAndClose.
    ''' </summary>
    Private Function Zip2()
        ProgressBar1.Value = 0
        Application.DoEvents()

        Dim success As Boolean
        zip.UnlockComponent("YOUR_CHILKAT_ZIP_UNLOCK_CODE")
        zip.EnableEvents = True

        success = zip.NewZip(m_ZipFileName)
        If Not success Then
            ErrMsg(zip.LastErrorText, "")
            Return False
        End If

        Dim recurse As Boolean = True
        Dim verbose As Boolean = False
        ' Entries are stored without their directory part, so files with the same name from
        ' different folders share one entry name.
        Dim preservePaths As Boolean = False
        Dim pathOnlyWildcards As Boolean = True
        Dim fileOnlyWildcards As Boolean = True
        ' The pattern takes precedence. ZipFileSpecs is read only when the pattern is Nothing.
        If Not m_ZipFilePattern Is Nothing Then
            success = zip.AppendFilesEx(m_ZipFilePattern, recurse, verbose, preservePaths, pathOnlyWildcards, fileOnlyWildcards)
        Else
            Dim zs As New Chilkat.StringArray
            Dim i As Integer

            For i = 0 To m_ZipFileSpecs.Count - 1
                zs.Append(m_ZipFileSpecs(i))
            Next
            success = zip.AppendMultiple(zs, recurse)
        End If
        If Not success Then
            ErrMsg(zip.LastErrorText, "")
            Return False
        End If
        ToolStripStatusLabel1.Text = "File Appending Successful"
        Application.DoEvents()

        ' The archive file is created or overwritten only here. A failure earlier leaves no new
        ' archive on disk.
        success = zip.WriteZipAndClose()
        ProgressBar1.Value = 0
        Application.DoEvents()
        If Not success Then
            ErrMsg(zip.LastErrorText, "")
            Return False
        End If

        ToolStripStatusLabel1.Text = "Zip write and close successful"
        Application.DoEvents()
        Return True
    End Function

    ''' <summary>
    ''' Opens m_ZipFileName and extracts it into m_ZipUnzipFolder. It clears m_FTPSuccess first, so
    ''' the caller must set it again on success.
    ''' </summary>
    Private Function Unzip2() As Boolean

        m_FTPSuccess = False
        ProgressBar1.Value = 0
        Application.DoEvents()

        Dim success As Boolean

        zip.UnlockComponent("YOUR_CHILKAT_ZIP_UNLOCK_CODE")
        zip.EnableEvents = True

        success = zip.OpenZip(m_ZipFileName)
        If Not success Then
            ErrMsg(GetChilkatZipError(zip), "")
            Return False
        End If
        Dim outDir As String
        outDir = m_ZipUnzipFolder
        Dim numFilesUnzipped As Integer
        ' Unzip returns the number of files extracted. Only a negative value is an error; zero,
        ' for an empty archive, counts as success.
        numFilesUnzipped = zip.Unzip(outDir)
        If numFilesUnzipped < 0 Then
            ErrMsg(zip.LastErrorText, "")
            zip.CloseZip()
            Return False
        End If

        zip.CloseZip()

        ProgressBar1.Value = 0
        Application.DoEvents()
        Return True

    End Function

    ''' <summary>
    ''' True only for a bare file name. Empty or Nothing, "." and ".." are rejected. A name with any
    ''' directory part is also rejected, because Path.GetFileName then returns something shorter,
    ''' e.g. "sub/a.zip" gives "a.zip". Names with characters Path rejects throw ArgumentException
    ''' and also return False.
    ''' </summary>
    Private Function IsPlainFileName(ByVal name As String) As Boolean
        If String.IsNullOrEmpty(name) Then Return False
        If name = "." OrElse name = ".." Then Return False
        Try
            Return System.IO.Path.GetFileName(name) = name
        Catch ex As ArgumentException
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds a fixed message naming the archive for display when OpenZip fails. If reading the
    ''' error details throws, it falls back to LastErrorText.
    ''' </summary>
    Function GetChilkatZipError(ByVal zip As Chilkat.Zip) As String
        Try
            Dim msg As String = ""
            Dim msg2 As String = ""
            Dim LastError As String = zip.LastErrorXml
            ' zip.FileName is the path passed to OpenZip, so the message names the downloaded
            ' file.
            msg2 = "Error: Could not unzip the file '" & zip.FileName & "'." & vbCrLf
            msg2 += "file was incomplete.  probably occurred due to ftp transfer failure from the pumper. " & vbCrLf
            msg2 += "file will need to be resent by the pumper."

            If LastError.Contains("Failed to find end-of-central-directory-record") Then
                msg = msg2
            Else
                msg = msg2
            End If

            Return msg
        Catch ex As Exception
            Return zip.LastErrorText
        End Try
    End Function

    Public Sub SaveLogFile(ByVal LogText As String)
        SaveTextToFile(LogText, LogFileSpec, True, "")
    End Sub

    ''' <summary>
    ''' Called on each heartbeat (HeartbeatMs) while Chilkat runs a blocking call. Setting Abort
    ''' makes the current operation fail, and the calling method reports that failure.
    ''' </summary>
    Private Sub ftp_OnAbortCheck(ByVal sender As Object, ByVal args As Chilkat.AbortCheckEventArgs) Handles ftp.OnAbortCheck
        If AbortButtonPressed Then
            args.Abort = True
        End If
    End Sub

    ''' <summary>
    ''' This click can only be seen during a transfer because the progress handlers and status
    ''' updates call DoEvents.
    ''' </summary>
    Private Sub btnAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbort.Click
        AbortButtonPressed = True
    End Sub

    Private Sub ftp_OnFtpPercentDone(ByVal sender As Object, ByVal args As Chilkat.PercentDoneEventArgs) Handles ftp.OnPercentDone
        ' PercentDone runs 0 to 100, which matches the ProgressBar's default Minimum and Maximum.
        ' A Value outside that range would throw.
        ProgressBar1.Value = args.PercentDone
        Application.DoEvents()
    End Sub

    Private Sub zip_OnAbortCheck(ByVal sender As Object, ByVal args As Chilkat.AbortCheckEventArgs) Handles zip.OnAbortCheck
        If AbortButtonPressed Then
            args.Abort = True
        End If
    End Sub

    ''' <summary>
    ''' This handler and zip_OnUnzipPercentDone both handle zip.OnPercentDone, so each event runs
    ''' both. Change them together.
    ''' </summary>
    Private Sub zip_OnWriteZipPercentDone(ByVal sender As Object, ByVal args As Chilkat.PercentDoneEventArgs) Handles zip.OnPercentDone
        ProgressBar1.Value = args.PercentDone
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Status shows each file as it is added, replacing the "Zipping" text set just before.
    ''' </summary>
    Private Sub zip_OnFileZipped(ByVal sender As Object, ByVal args As Chilkat.FileZippedEventArgs) Handles zip.OnFileZipped
        ToolStripStatusLabel1.Text = args.FileName & " Zip successful"
        Application.DoEvents()
    End Sub

    Private Sub zip_OnToBeZipped(ByVal sender As Object, ByVal args As Chilkat.ToBeZippedEventArgs) Handles zip.OnToBeZipped
        ToolStripStatusLabel1.Text = "Zipping " & args.FileName
        Application.DoEvents()
    End Sub

    Private Sub zip_OnWriteZipBegin(ByVal sender As Object, ByVal args As System.EventArgs) Handles zip.OnWriteZipBegin

    End Sub
    Private Sub zip_OnWriteZipEnd(ByVal sender As Object, ByVal args As System.EventArgs) Handles zip.OnWriteZipEnd

    End Sub

    Private Sub zip_OnUnzipPercentDone(ByVal sender As Object, ByVal args As Chilkat.PercentDoneEventArgs) Handles zip.OnPercentDone
        ProgressBar1.Value = args.PercentDone
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Directory entries are labeled separately so the status line shows what is being created.
    ''' </summary>
    Private Sub zip_OnToBeUnzipped(ByVal sender As Object, ByVal args As Chilkat.ToBeUnzippedEventArgs) Handles zip.OnToBeUnzipped
        If args.IsDirectory Then
            ToolStripStatusLabel1.Text = "Unzipping DIR: " & args.FileName
        Else
            ToolStripStatusLabel1.Text = "Unzipping " & args.FileName
        End If
        Application.DoEvents()
    End Sub

    Private Sub zip_OnFileUnzipped(ByVal sender As Object, ByVal args As Chilkat.FileUnzippedEventArgs) Handles zip.OnFileUnzipped
        If args.IsDirectory Then
            ToolStripStatusLabel1.Text = "DIR: " & args.FileName & " Unzip successful"
        Else
            ToolStripStatusLabel1.Text = args.FileName & " Unzip successful"
        End If
        Application.DoEvents()
    End Sub

    Private Sub zip_OnUnzipBegin(ByVal sender As Object, ByVal args As System.EventArgs) Handles zip.OnUnzipBegin

    End Sub

    Private Sub zip_OnUnzipEnd(ByVal sender As Object, ByVal args As System.EventArgs) Handles zip.OnUnzipEnd

    End Sub

#Region " Properties, Methods, Functions"

    Public WriteOnly Property FTPLocalFilename() As String
        Set(ByVal value As String)
            m_FTPLocalFilename = value
        End Set
    End Property
    Public WriteOnly Property FTPLocalFolder() As String
        Set(ByVal value As String)
            m_FTPLocalFolder = value
        End Set
    End Property
    Public WriteOnly Property FTPRemoteListPattern() As String
        Set(ByVal value As String)
            m_FTPRemoteListPattern = value
        End Set
    End Property
    Public WriteOnly Property FTPRemoteFilename() As String
        Set(ByVal value As String)
            m_FTPRemoteFilename = value
        End Set
    End Property
    Public WriteOnly Property FTPHostName() As String
        Set(ByVal value As String)
            m_FTPHostName = value
        End Set
    End Property
    Public WriteOnly Property FTPUsername() As String
        Set(ByVal value As String)
            m_FTPUsername = value
        End Set
    End Property
    Public WriteOnly Property FTPPassword() As String
        Set(ByVal value As String)
            m_FTPPassword = value
        End Set
    End Property
    Public WriteOnly Property FTPSecure() As Boolean
        Set(ByVal value As Boolean)
            m_FTPSecure = value
        End Set
    End Property
    Public WriteOnly Property FTPPort() As Integer
        Set(ByVal value As Integer)
            m_FTPPort = value
        End Set
    End Property
    Public WriteOnly Property FTPInitialFolder() As String
        Set(ByVal value As String)
            m_FTPInitialFolder = value
        End Set
    End Property
    Public WriteOnly Property FTPPassive() As Boolean
        Set(ByVal value As Boolean)
            m_FTPPassive = value
        End Set
    End Property
    Public WriteOnly Property FTPAction_() As FTPAction
        Set(ByVal value As FTPAction)
            m_FTPAction = value
        End Set
    End Property
    Public ReadOnly Property FTPRemoteFileDate() As Date
        Get
            Return m_FTPRemoteFileDate
        End Get
    End Property
    ''' <summary>
    ''' Readable after the dialog closes. It mirrors the Yes or No DialogResult for actions that
    ''' finish in Shown or Retrieve.
    ''' </summary>
    Public Property FTPSuccess() As Boolean
        Get
            Return m_FTPSuccess
        End Get
        Set(ByVal value As Boolean)
            m_FTPSuccess = value
        End Set
    End Property
    Public WriteOnly Property Title() As String
        Set(ByVal value As String)
            m_Title = value
        End Set
    End Property
    Public WriteOnly Property ZipFileName() As String
        Set(ByVal value As String)
            m_ZipFileName = value
        End Set
    End Property
    Public WriteOnly Property ZipFilePattern() As String
        Set(ByVal value As String)
            m_ZipFilePattern = value
        End Set
    End Property
    Public WriteOnly Property ZipUnzipFolder() As String
        Set(ByVal value As String)
            m_ZipUnzipFolder = value
        End Set
    End Property
    Public WriteOnly Property ZipFile() As Boolean
        Set(ByVal value As Boolean)
            m_ZipFile = value
        End Set
    End Property
    Public WriteOnly Property ZipFileSpecs() As ArrayList
        Set(ByVal value As ArrayList)
            m_ZipFileSpecs = value
        End Set
    End Property

#End Region


    ''' <summary>
    ''' The caller sees No, the same result as a failed transfer.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.No
        Close()
    End Sub

    ''' <summary>
    ''' Called after List has filled ListBox1. It downloads the chosen name from the initial folder
    ''' into the local folder, then unzips it if ZipFile is set.
    ''' </summary>
    Private Sub btnRetrieve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieve.Click
        Panel2.Visible = False
        Dim xy As Point
        xy.X = 104
        xy.Y = 11
        Panel1.Location = xy
        Panel1.Visible = True

        ' With no selection the name is Nothing. IsPlainFileName rejects it before Download ever
        ' connects.
        m_FTPRemoteFilename = ListBox1.SelectedItem
        m_FTPLocalFilename = AddBackSlash(m_FTPLocalFolder) & m_FTPRemoteFilename
        ' AndAlso keeps this order: the name check runs first, so an invalid name never reaches
        ' the server or the local file system.
        If IsPlainFileName(m_FTPRemoteFilename) AndAlso Download() Then
            If m_ZipFile Then
                m_ZipFileName = m_FTPLocalFilename
                If Unzip2() Then
                    m_FTPSuccess = True
                Else
                    m_FTPSuccess = False
                End If
            Else
                m_FTPSuccess = True
            End If
        Else
            m_FTPSuccess = False

        End If

        If m_FTPSuccess Then
            DialogResult = DialogResult.Yes
        Else
            ' Shown for any failure, including an aborted transfer or an unzip error, in addition
            ' to the message from the failing step.
            ErrMsg("Retrieve Route Failed", sApp)
            DialogResult = DialogResult.No
        End If
        Close()

    End Sub
End Class
