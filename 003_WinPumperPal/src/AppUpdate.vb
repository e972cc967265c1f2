' Runs an update check through a wodAppUpdateCom component and, if the user agrees, shows itself
' as a progress dialog while the update downloads and installs. Callers set the write-only
' properties and then call Check, which uses the stored last-check date to decide whether to
' contact the update URL. The component answers through events: CheckDone asks the user and opens
' the dialog, Load starts the download, FileProgress and FileDone move the progress bar,
' DownloadDone starts the install, and UpdateDone saves the date and closes the dialog. When the
' dialog returns, the app exits if CloseApp was raised.
Imports MelviTix

Public Class AppUpdate
#Region "Properties"
    Private m_Title As String
    Private m_URL As String
    Private m_UpdateEveryNoDays As Integer
    Private m_UpdateLastCheck As String
    ''' <summary>
    ''' Bytes of files already finished; FileProgress adds the current file's position to it.
    ''' </summary>
    Private DownloadedTotal As Integer
    ''' <summary>
    ''' Size of the file in progress, remembered by FileProgress so FileDone can add it to
    ''' DownloadedTotal.
    ''' </summary>
    Private FileTotal As Integer
    ''' <summary>
    ''' Sum of the sizes of files that need replacing, used as the progress bar's maximum; zero
    ''' turns off progress updates.
    ''' </summary>
    Private TotalDownloads As Integer
    Private m_CheckForUpdate As Boolean
    Private m_CloseApp As Boolean
    Private WithEvents Update1 As wodAppUpdateCom

    ''' <summary>
    ''' A check happens only when strictly more days than this have passed since the last check.
    ''' </summary>
    Public WriteOnly Property UpdateEveryNoDays() As Integer
        Set(ByVal value As Integer)
            m_UpdateEveryNoDays = value
        End Set
    End Property

    Public WriteOnly Property Title() As String
        Set(ByVal value As String)
            m_Title = value
        End Set
    End Property

    Public WriteOnly Property URL() As String
        Set(ByVal value As String)
            m_URL = value
        End Set
    End Property

    ''' <summary>
    ''' Expected as MM/dd/yyyy, the same format CheckDone and UpdateDone write back.
    ''' </summary>
    Public WriteOnly Property UpdateLastCheck() As String
        Set(ByVal value As String)
            m_UpdateLastCheck = value
        End Set
    End Property

    Public WriteOnly Property CheckForUpdate() As Boolean
        Set(ByVal value As Boolean)
            m_CheckForUpdate = value
        End Set
    End Property
#End Region

    Private Sub AppUpdate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'KILL! RELEASE! would help with memory leak issues
        Update1 = Nothing
    End Sub

    Private UpdateDebugLogger As FileLogger

    Private Sub DebugMessage(ByVal msg As String)
        ' UpdateDebugLogger is created in Check, so Check must run before any debug message is written.
        If bDebug Then UpdateDebugLogger.AddText(msg)
    End Sub

    Private Sub AppUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = m_Title
        Update1.Download()
    End Sub

    Public Sub Check()
        sTemp = sUserFolder & "UpdateDebug.log"
        Util.DeleteFile(sTemp)
        UpdateDebugLogger = New FileLogger(sTemp)

        Dim lDaysSinceLastCheck As Integer

        If m_URL.Trim().Length > 0 Then
            DebugMessage("Checking for updates")
            DebugMessage(m_URL)
            If m_CheckForUpdate Then
                'do nothing...don't check if they checked previously
            Else
                'see if we should check for updates
                Dim dtmLastCheck As Date
                ' A missing or badly formatted date counts as 90 days, so a check happens whenever
                ' the interval is under 90.
                If DateTime.TryParseExact(m_UpdateLastCheck, "MM/dd/yyyy", System.Globalization.CultureInfo.CurrentCulture, System.Globalization.DateTimeStyles.None, dtmLastCheck) Then
                    ' For example, a last check of 03/01/2024 with dtmNow on 03/10/2024 gives 9
                    ' days, and with UpdateEveryNoDays at 7 the check goes ahead because 9 > 7.
                    Dim ts As TimeSpan = dtmNow.Subtract(dtmLastCheck)
                    lDaysSinceLastCheck = ts.Days
                Else
                    lDaysSinceLastCheck = 90
                End If
            End If

            ' When m_CheckForUpdate is set, the day count stays 0 but the Or still forces a check;
            ' 7 days with an interval of 7 does not trigger one.
            If lDaysSinceLastCheck > m_UpdateEveryNoDays Or m_CheckForUpdate Then
                'time to check for an update
                Update1 = New wodAppUpdateComClass()
                Update1.LicenseKey = "YOUR-LICENSE-KEY"
                Update1.UpdaterName = Now.ToString("yyMMddhhmmss")

                Try
                    ' The result arrives later through the CheckDone event, not as a return value.
                    Update1.Check(m_URL, False)
                Catch ex As Exception
                    'just skip the check...we'll check again later
                    Msg2.ErrMsg(ex.Message, "")
                    ' Disposes the form on failure, so the dialog is never shown.
                    Dispose()
                End Try

            End If
        Else
            Msg2.ErrMsg("URL is required to check for updates", "")
            Dispose()
        End If
    End Sub

    Private Sub Update1_CheckDone(ByVal NewFiles As Integer, ByVal ErrorCode As Integer, ByVal ErrorText As String) Handles Update1.CheckDone
        Dim sVersion = ""
        Dim sDate = ""
        Dim sLocalPath = ""
        Dim sNewVersion = ""
        Dim sReleaseNotes = ""
        Dim sNeedsReplacing As String = ""
        ' Reset so a second check does not add to the previous total.
        TotalDownloads = 0 'reset

        If ErrorCode = 0 Then
            For I As Integer = 0 To Update1.Files.Count - 1
                ' Entries with no local version are logged with empty version, date and path
                ' fields.
                If IsNothing(Update1.Files(I).MyVersion) Then
                    sVersion = ""
                    sDate = ""
                    sLocalPath = ""
                    sNewVersion = ""
                    sReleaseNotes = ""
                Else
                    sVersion = Update1.Files(I).MyVersion.ToString()
                    sDate = Update1.Files(I).Date.ToString("MM/dd/yy")
                    sLocalPath = Update1.Files(I).Path
                    sNewVersion = Update1.Files(I).NewVersion
                End If
                DebugMessage(Update1.Files(I).Name & "|" & sDate & "|" & sVersion & "|" & sLocalPath & "|" & sNewVersion & "|" & sReleaseNotes & "|" & Update1.Files(I).NeedReplace.ToString())
            Next

            If NewFiles > 0 Then
                If Msg2.YesNoQuestionMsg("Updates are available. Want to update now?", "", MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    For I As Integer = 0 To Update1.Files.Count - 1
                        If Update1.Files(I).NeedReplace Then
                            ' Only files that will be replaced count toward the bar's maximum.
                            TotalDownloads += Update1.Files(I).Size
                        End If
                    Next

                    pbProgress.Minimum = 0
                    pbProgress.Maximum = TotalDownloads

                    ' Blocks until DownloadDone or UpdateDone closes the form.
                    Me.ShowDialog()
                    'run downloaded programs and exit
                    If m_CloseApp Then Application.Exit() : End
                Else
                    'just exit
                    Dispose()
                End If
            Else
                Msg2.InfoMsg("You have the latest version.  No update is necessary.", "")
                ' Saves today's date as the next run's last-check value, so Check waits the
                ' interval again.
                UserIni.WriteString("Settings", "AutoUpdateLastCheck", Now.ToString("MM/dd/yyyy"))
            End If
        Else
            Msg2.ErrMsg(ErrorText, "")
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Read in CheckDone after ShowDialog returns, to decide whether the app exits.
    ''' </summary>
    Private Sub Update1_CloseApp() Handles Update1.CloseApp
        m_CloseApp = True
    End Sub

    Private Sub Update1_DownloadDone(ByVal ErrorCode As Integer, ByVal ErrorText As String) Handles Update1.DownloadDone
        ' On success, Update runs next and UpdateDone follows; on error, closing the dialog
        ' returns control to CheckDone.
        If ErrorCode = 0 Then
            'now it checks for updated EXE
            Update1.Update()
        Else
            Msg2.ErrMsg(ErrorText, "")
            Close()
        End If
    End Sub

    Private Sub Update1_FileDone(ByVal File As UpdFile, ByVal ErrorCode As Integer, ByVal ErrorText As String) Handles Update1.FileDone
        ' For example, after a 100-byte file finishes, DownloadedTotal is 100, so position 30 in
        ' the next file shows as 130.
        DownloadedTotal += FileTotal
    End Sub

    Private Sub Update1_FileProgress(ByVal File As UpdFile, ByVal Position As Integer, ByVal Total As Integer) Handles Update1.FileProgress
        ' Stays zero when no dialog was set up, so the progress controls are left untouched.
        If TotalDownloads = 0 Then
            'do nothing
            Exit Sub
        End If

        ' Any error from setting the progress value is ignored so the download continues.
        Try
            tsStatus.Text = Util.FormatFileSize(DownloadedTotal + Position) & " of " & Util.FormatFileSize(TotalDownloads) & " downloaded"
            pbProgress.Value = DownloadedTotal + Position
            FileTotal = Total
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Update1_UpdateDone(ByVal ErrorCode As Integer, ByVal ErrorText As String) Handles Update1.UpdateDone
        If ErrorCode = 0 Then
            UserIni.WriteString("Settings", "AutoUpdateLastCheck", Now.ToString("MM/dd/yyyy"))
        Else
            Msg2.ErrMsg(ErrorText, "")
        End If
        ' Every outcome closes the dialog opened in CheckDone.
        Close()
    End Sub

End Class
