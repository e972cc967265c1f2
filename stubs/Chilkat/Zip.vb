' Stand-in for Chilkat.Zip of Chilkat's .NET library (ChilkatDotNet4): zip archives over
' System.IO.Compression. NewZip and the Append methods gather the files in memory (as names only); the
' archive is written by WriteZipAndClose. OpenZip and Unzip extract an existing archive.

Imports System.IO.Compression

Public Class Zip
    Public Property EnableEvents As Boolean
    ''' <summary>Interval of OnAbortCheck while writing or extracting, in milliseconds; 0 checks after each block.</summary>
    Public Property HeartbeatMs As Integer

    Public Event OnAbortCheck(ByVal sender As Object, ByVal args As AbortCheckEventArgs)
    Public Event OnPercentDone(ByVal sender As Object, ByVal args As PercentDoneEventArgs)
    Public Event OnToBeZipped(ByVal sender As Object, ByVal args As ToBeZippedEventArgs)
    Public Event OnFileZipped(ByVal sender As Object, ByVal args As FileZippedEventArgs)
    Public Event OnWriteZipBegin(ByVal sender As Object, ByVal args As EventArgs)
    Public Event OnWriteZipEnd(ByVal sender As Object, ByVal args As EventArgs)
    Public Event OnToBeUnzipped(ByVal sender As Object, ByVal args As ToBeUnzippedEventArgs)
    Public Event OnFileUnzipped(ByVal sender As Object, ByVal args As FileUnzippedEventArgs)
    Public Event OnUnzipBegin(ByVal sender As Object, ByVal args As EventArgs)
    Public Event OnUnzipEnd(ByVal sender As Object, ByVal args As EventArgs)

    Private m_FileName As String = ""
    Private m_LastErrorText As String = ""
    ''' <summary>Files to write: full local path and the entry name in the archive.</summary>
    Private ReadOnly m_Pending As New List(Of KeyValuePair(Of String, String))
    Private m_Percent As Integer
    Private m_Heartbeat As Stopwatch

    ''' <summary>Any string unlocks the component.</summary>
    Public Function UnlockComponent(ByVal unlockCode As String) As Boolean
        Return True
    End Function

    ''' <summary>The path given to NewZip or OpenZip.</summary>
    Public ReadOnly Property FileName As String
        Get
            Return m_FileName
        End Get
    End Property

    Public ReadOnly Property LastErrorText As String
        Get
            Return m_LastErrorText
        End Get
    End Property

    Public ReadOnly Property LastErrorXml As String
        Get
            Return "<?xml version=""1.0"" encoding=""utf-8""?><LastError>" & System.Security.SecurityElement.Escape(m_LastErrorText) & "</LastError>"
        End Get
    End Property

    ''' <summary>Starts an empty archive in memory that WriteZipAndClose will write to zipPath.</summary>
    Public Function NewZip(ByVal zipPath As String) As Boolean
        m_Pending.Clear()
        m_FileName = zipPath
        m_LastErrorText = ""
        Return True
    End Function

    ''' <summary>
    ''' Adds the files that a path with wildcards in its last part names (e.g. C:\Data\*.sdf), with
    ''' those of its subfolders when recurse is set. Entries are named from the pattern's folder, or
    ''' by their whole path when saveExtraPath is set. Hidden and system files are left out unless
    ''' included; archiveOnly keeps only files with the archive attribute. False when nothing matches.
    ''' </summary>
    Public Function AppendFilesEx(ByVal filePattern As String, ByVal recurse As Boolean, ByVal saveExtraPath As Boolean, ByVal archiveOnly As Boolean, ByVal includeHidden As Boolean, ByVal includeSystem As Boolean) As Boolean
        Try
            Dim sPattern As String = LocalPath(filePattern)
            Dim sDir As String = Path.GetDirectoryName(sPattern)
            If String.IsNullOrEmpty(sDir) Then sDir = Directory.GetCurrentDirectory()
            Dim sMask As String = Path.GetFileName(sPattern)
            If Not Directory.Exists(sDir) Then
                m_LastErrorText = "AppendFilesEx: folder not found: " & sDir
                Return False
            End If
            Dim iAdded As Integer = 0
            For Each sFile As String In Directory.GetFiles(sDir, sMask, If(recurse, SearchOption.AllDirectories, SearchOption.TopDirectoryOnly))
                Dim attr As FileAttributes = File.GetAttributes(sFile)
                If Not includeHidden AndAlso (attr And FileAttributes.Hidden) <> 0 Then Continue For
                If Not includeSystem AndAlso (attr And FileAttributes.System) <> 0 Then Continue For
                If archiveOnly AndAlso (attr And FileAttributes.Archive) = 0 Then Continue For
                Dim sEntry As String
                If saveExtraPath Then
                    sEntry = Path.GetFullPath(sFile).Substring(Path.GetPathRoot(Path.GetFullPath(sFile)).Length)
                Else
                    sEntry = sFile.Substring(sDir.Length).TrimStart(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar)
                End If
                m_Pending.Add(New KeyValuePair(Of String, String)(sFile, sEntry.Replace("\"c, "/"c)))
                iAdded += 1
            Next
            If iAdded = 0 Then
                m_LastErrorText = "AppendFilesEx: no files match " & filePattern
                Return False
            End If
            Return True
        Catch ex As Exception
            m_LastErrorText = "AppendFilesEx: " & ex.Message
            Return False
        End Try
    End Function

    ''' <summary>Adds each path or pattern of the array as AppendFilesEx does, hidden and system files included.</summary>
    Public Function AppendMultiple(ByVal fileSpecs As StringArray, ByVal recurse As Boolean) As Boolean
        For Each sSpec As String In fileSpecs.Items
            If Not AppendFilesEx(sSpec, recurse, False, False, True, True) Then Return False
        Next
        Return True
    End Function

    ''' <summary>Writes the gathered files to the archive named by NewZip and empties the list.</summary>
    Public Function WriteZipAndClose() As Boolean
        Dim sZip As String = LocalPath(m_FileName)
        Dim bOK As Boolean = False
        Try
            Dim lTotal As Long = 0
            For Each kv In m_Pending
                lTotal += New FileInfo(kv.Key).Length
            Next
            StartProgress()
            If EnableEvents Then RaiseEvent OnWriteZipBegin(Me, EventArgs.Empty)
            Using fs As New FileStream(sZip, FileMode.Create, FileAccess.Write), archive As New ZipArchive(fs, ZipArchiveMode.Create)
                Dim lDone As Long = 0
                For Each kv In m_Pending
                    If EnableEvents Then RaiseEvent OnToBeZipped(Me, New ToBeZippedEventArgs(kv.Key))
                    Dim entry As ZipArchiveEntry = archive.CreateEntry(kv.Value, CompressionLevel.Optimal)
                    entry.LastWriteTime = File.GetLastWriteTime(kv.Key)
                    Using src As New FileStream(kv.Key, FileMode.Open, FileAccess.Read, FileShare.ReadWrite), dst As Stream = entry.Open()
                        If Not CopyWithEvents(src, dst, lDone, lTotal) Then
                            m_LastErrorText = "WriteZipAndClose: aborted by application"
                            Exit Try
                        End If
                    End Using
                    If EnableEvents Then RaiseEvent OnFileZipped(Me, New FileZippedEventArgs(kv.Key))
                Next
            End Using
            If EnableEvents Then RaiseEvent OnWriteZipEnd(Me, EventArgs.Empty)
            bOK = True
        Catch ex As Exception
            m_LastErrorText = "WriteZipAndClose: " & ex.Message
        End Try
        ' An aborted or failed write leaves no half-written archive behind.
        If Not bOK Then
            Try
                If File.Exists(sZip) Then File.Delete(sZip)
            Catch
            End Try
        End If
        m_Pending.Clear()
        Return bOK
    End Function

    ''' <summary>Opens an existing archive for Unzip; False when it is missing or not a whole zip archive.</summary>
    Public Function OpenZip(ByVal zipPath As String) As Boolean
        m_FileName = zipPath
        m_LastErrorText = ""
        Try
            Using archive As ZipArchive = ZipFile.OpenRead(LocalPath(zipPath))
                Dim n As Integer = archive.Entries.Count
            End Using
            Return True
        Catch ex As Exception
            m_LastErrorText = "OpenZip " & zipPath & ": " & ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Extracts the opened archive into dirPath, creating folders and replacing files that are there;
    ''' returns the number of files extracted, or -1 on failure or abort.
    ''' </summary>
    Public Function Unzip(ByVal dirPath As String) As Integer
        Try
            Dim sDir As String = LocalPath(dirPath)
            Directory.CreateDirectory(sDir)
            Dim iCount As Integer = 0
            Using archive As ZipArchive = ZipFile.OpenRead(LocalPath(m_FileName))
                Dim lTotal As Long = 0
                For Each entry As ZipArchiveEntry In archive.Entries
                    lTotal += entry.Length
                Next
                StartProgress()
                If EnableEvents Then RaiseEvent OnUnzipBegin(Me, EventArgs.Empty)
                Dim lDone As Long = 0
                For Each entry As ZipArchiveEntry In archive.Entries
                    Dim bIsDir As Boolean = entry.FullName.EndsWith("/")
                    Dim sTarget As String = Path.Combine(sDir, LocalPath(entry.FullName.Replace("/"c, "\"c)).TrimStart(Path.DirectorySeparatorChar))
                    If EnableEvents Then RaiseEvent OnToBeUnzipped(Me, New ToBeUnzippedEventArgs(entry.FullName, bIsDir))
                    If bIsDir Then
                        Directory.CreateDirectory(sTarget)
                    Else
                        Directory.CreateDirectory(Path.GetDirectoryName(sTarget))
                        Using src As Stream = entry.Open(), dst As New FileStream(sTarget, FileMode.Create, FileAccess.Write)
                            If Not CopyWithEvents(src, dst, lDone, lTotal) Then
                                m_LastErrorText = "Unzip: aborted by application"
                                Return -1
                            End If
                        End Using
                        File.SetLastWriteTime(sTarget, entry.LastWriteTime.LocalDateTime)
                        iCount += 1
                    End If
                    If EnableEvents Then RaiseEvent OnFileUnzipped(Me, New FileUnzippedEventArgs(entry.FullName, bIsDir))
                Next
                If EnableEvents Then RaiseEvent OnUnzipEnd(Me, EventArgs.Empty)
            End Using
            Return iCount
        Catch ex As Exception
            m_LastErrorText = "Unzip " & m_FileName & ": " & ex.Message
            Return -1
        End Try
    End Function

    Public Sub CloseZip()
        m_Pending.Clear()
    End Sub

    ' ---- helpers ----

    Private Shared Function LocalPath(ByVal sPath As String) As String
        If Path.DirectorySeparatorChar = "/"c Then Return sPath.Replace("\"c, "/"c)
        Return sPath
    End Function

    Private Sub StartProgress()
        m_Percent = -1
        m_Heartbeat = Stopwatch.StartNew()
    End Sub

    ''' <summary>
    ''' Copies one file's bytes, raising OnPercentDone over the whole operation as the whole percent
    ''' changes and OnAbortCheck every HeartbeatMs; False when the application aborts.
    ''' </summary>
    Private Function CopyWithEvents(ByVal src As Stream, ByVal dst As Stream, ByRef lDone As Long, ByVal lTotal As Long) As Boolean
        Dim buf(65535) As Byte
        Do
            Dim n As Integer = src.Read(buf, 0, buf.Length)
            If n > 0 Then
                dst.Write(buf, 0, n)
                lDone += n
            End If
            If EnableEvents Then
                Dim iPercent As Integer = If(lTotal > 0, CInt(Math.Min(100L, lDone * 100L \ lTotal)), 100)
                If iPercent <> m_Percent Then
                    m_Percent = iPercent
                    RaiseEvent OnPercentDone(Me, New PercentDoneEventArgs(iPercent))
                End If
                If n <= 0 OrElse m_Heartbeat.ElapsedMilliseconds >= HeartbeatMs Then
                    m_Heartbeat.Restart()
                    Dim args As New AbortCheckEventArgs
                    RaiseEvent OnAbortCheck(Me, args)
                    If args.Abort Then Return False
                End If
            End If
            If n <= 0 Then Return True
        Loop
    End Function
End Class
