''' <summary>
''' Restores a route from a backup zip: the backups in the backup folder are listed newest first
''' (Browse adds one from elsewhere), the chosen one is unzipped into the user folder's Restore
''' folder, and the program starts again to copy the route file into the data folder, as Retrieve
''' Route does.
''' </summary>
Public Class dfrmRestore

    Private m_alBackupFiles As New ArrayList

    Private Sub dfrmRestore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim aFiles() As String = GetFiles(sBackupFolder, "*.zip")
        Array.Sort(aFiles, Function(a, b) IO.File.GetLastWriteTime(b).CompareTo(IO.File.GetLastWriteTime(a)))
        For Each sFile As String In aFiles
            prvAddBackup(sFile)
        Next
        If lstBackups.Items.Count > 0 Then lstBackups.SelectedIndex = 0
    End Sub

    Private Sub prvAddBackup(ByVal sFile As String)
        m_alBackupFiles.Add(sFile)
        lstBackups.Items.Add(GetFileName(sFile) & "   (" & IO.File.GetLastWriteTime(sFile).ToString("MM/dd/yy hh:mm tt") & ")")
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ofd.InitialDirectory = sBackupFolder
        If ofd.ShowDialog() = DialogResult.OK Then
            prvAddBackup(ofd.FileName)
            lstBackups.SelectedIndex = lstBackups.Items.Count - 1
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If lstBackups.SelectedIndex < 0 Then
            ErrMsg("Select the backup to restore", sApp)
            Exit Sub
        End If
        Dim sBackupFileSpec As String = CStr(m_alBackupFiles(lstBackups.SelectedIndex))
        If YesNoWarningMsg("The route will be replaced by the data of '" & GetFileName(sBackupFileSpec) & "'. Want to restore?", sApp, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Sub

        ' The backup is unzipped into an empty Restore folder, so the route file found there is its own.
        Dim sRestoreFolder As String = sUserFolder & "Restore\"
        CreateFolder(sRestoreFolder)
        For Each sFile As String In GetFiles(sRestoreFolder, "*.sdf")
            DeleteFile(sFile)
        Next
        Dim sMsg As String = ""
        If Not WinPumperPal.prvRestore(sBackupFileSpec, sRestoreFolder, sMsg) Then
            ErrMsg("Restore failed. " & sMsg, sApp)
            Exit Sub
        End If
        Dim aRoutes() As String = GetFiles(sRestoreFolder, "*.sdf")
        If aRoutes.Length = 0 Then
            ErrMsg("The backup '" & GetFileName(sBackupFileSpec) & "' holds no route file.", sApp)
            Exit Sub
        End If
        ' A backup taken while the route was open holds its "_Copy" file.
        Dim sRouteName As String = GetFileNameWithoutExtension(aRoutes(0))
        If sRouteName.EndsWith("_Copy") Then sRouteName = sRouteName.Substring(0, sRouteName.Length - 5)
        Dim sRouteFileSpec As String = AddBackSlash(sDataFolder) & sRouteName & "." & GetFileExtension(aRoutes(0))

        UserIni.WriteString("Settings", "LastRoute", sRouteFileSpec)
        Util.Run(sAppFolder & "WinPumperPal.exe", "RetrieveRouteFileSpec=""" & aRoutes(0) & """ RouteFileSpec=""" & sRouteFileSpec & """")
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
