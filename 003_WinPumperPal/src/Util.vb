Imports System.IO
Imports System.Globalization

''' <summary>
''' Shared helpers: files and paths, processes, null-safe conversions, dates and data rows.
''' Paths may mix "\" and "/" (the program's paths are written with "\" and run under Mono with
''' MONO_IOMAP=all), so the path helpers split on both.
''' </summary>
Module Util

#Region " Files and paths "

    ''' <summary>
    ''' The program's folder with a trailing separator, so a file name can be appended directly.
    ''' </summary>
    Function AppPath() As String
        Return AddBackSlash(AppDomain.CurrentDomain.BaseDirectory)
    End Function

    ''' <summary>
    ''' The Public Documents folder. Mono has none, so the user's documents folder stands in there.
    ''' </summary>
    ReadOnly Property AllUsersDocumentsPath() As String
        Get
            Dim sPath As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonDocuments)
            If sPath = "" Then sPath = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            Return sPath
        End Get
    End Property

    Function MyDocumentsPath() As String
        ' The trailing backslash lets a file name be appended directly.
        Return System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\"
    End Function

    ''' <summary>
    ''' Ends the path with a separator; one already there ("\" or "/") is kept.
    ''' </summary>
    Function AddBackSlash(ByVal sPath As String) As String
        If sPath.EndsWith("\") OrElse sPath.EndsWith("/") Then Return sPath
        Return sPath & "\"
    End Function

    Function AddForwardSlash(ByVal sPath As String) As String
        If sPath.EndsWith("/") Then Return sPath
        Return sPath & "/"
    End Function

    Function FolderExists(ByVal sFolder As String) As Boolean
        Return Directory.Exists(sFolder)
    End Function

    Function CreateFolder(ByVal sFolder As String) As Boolean
        Try
            Directory.CreateDirectory(sFolder)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Function FileExists(ByVal sFileSpec As String) As Boolean
        Return File.Exists(sFileSpec)
    End Function

    Function CopyFile(ByVal sSource As String, ByVal sDestination As String, ByVal bOverwrite As Boolean, ByRef sMsg As String) As Boolean
        Try
            File.Copy(sSource, sDestination, bOverwrite)
            Return True
        Catch ex As Exception
            sMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A missing file is no error.
    ''' </summary>
    Sub DeleteFile(ByVal sFileSpec As String)
        If File.Exists(sFileSpec) Then File.Delete(sFileSpec)
    End Sub

    ''' <summary>
    ''' The folder part of the path with its trailing separator: "C:\Data\A.sdf" gives "C:\Data\".
    ''' </summary>
    Function GetFolder(ByVal sFileSpec As String) As String
        Return Left(sFileSpec, sFileSpec.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
    End Function

    Function GetFileName(ByVal sFileSpec As String) As String
        Return Mid(sFileSpec, sFileSpec.LastIndexOfAny(New Char() {"\"c, "/"c}) + 2)
    End Function

    Function GetFileNameWithoutExtension(ByVal sFileSpec As String) As String
        Dim sName As String = GetFileName(sFileSpec)
        If sName.LastIndexOf("."c) < 0 Then Return sName
        Return Left(sName, sName.LastIndexOf("."c))
    End Function

    ''' <summary>
    ''' The extension without its dot: "A.sdf" gives "sdf"; no extension gives "".
    ''' </summary>
    Function GetFileExtension(ByVal sFileSpec As String) As String
        Dim sName As String = GetFileName(sFileSpec)
        If sName.LastIndexOf("."c) < 0 Then Return ""
        Return Mid(sName, sName.LastIndexOf("."c) + 2)
    End Function

    ''' <summary>
    ''' The files of the folder that match the pattern, sorted by name. A missing folder gives none.
    ''' </summary>
    Function GetFiles(ByVal sFolder As String, ByVal sPattern As String) As String()
        If Not Directory.Exists(sFolder) Then Return New String() {}
        Dim aFiles() As String = Directory.GetFiles(sFolder, sPattern)
        Array.Sort(aFiles, StringComparer.OrdinalIgnoreCase)
        Return aFiles
    End Function

    ''' <summary>
    ''' The whole text of the file; on failure "" and the reason in ErrInfo.
    ''' </summary>
    Function GetFileContents(ByVal sFileSpec As String, Optional ByRef ErrInfo As String = "") As String
        Try
            Return File.ReadAllText(sFileSpec)
        Catch ex As Exception
            ErrInfo = ex.Message
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Writes the text to the file, added to its end when bAppend is set; on failure False and the
    ''' reason in ErrInfo.
    ''' </summary>
    Function SaveTextToFile(ByVal sText As String, ByVal sFileSpec As String, ByVal bAppend As Boolean, Optional ByRef ErrInfo As String = "") As Boolean
        Try
            If bAppend Then
                File.AppendAllText(sFileSpec, sText)
            Else
                File.WriteAllText(sFileSpec, sText)
            End If
            Return True
        Catch ex As Exception
            ErrInfo = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' True when the file can't be opened for exclusive use, as while the database holds it.
    ''' </summary>
    Function IsFileInUse(ByVal sFileSpec As String) As Boolean
        If Not File.Exists(sFileSpec) Then Return False
        Try
            Using fs As New FileStream(sFileSpec, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            End Using
            Return False
        Catch ex As IOException
            Return True
        End Try
    End Function

    ''' <summary>
    ''' A relative path is taken from the program's folder: ".\Templates\A.sql" gives
    ''' AppPath &amp; "Templates\A.sql".
    ''' </summary>
    Function GetFullFileSpec(ByVal sFileSpec As String) As String
        If sFileSpec.StartsWith(".\") OrElse sFileSpec.StartsWith("./") Then sFileSpec = Mid(sFileSpec, 3)
        If Path.IsPathRooted(sFileSpec) OrElse sFileSpec Like "[A-Za-z]:*" Then Return sFileSpec
        Return AppPath() & sFileSpec
    End Function

    ''' <summary>
    ''' Deletes the folder's files last written more than iDays days ago.
    ''' </summary>
    Sub DeleteOldFiles(ByVal iDays As Integer, ByVal sFolder As String)
        For Each sFile As String In GetFiles(sFolder, "*")
            If File.GetLastWriteTime(sFile) < Now.AddDays(-iDays) Then
                Try
                    File.Delete(sFile)
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' Replaces each character that a Windows file name can't hold: "A/B: C" with "_" gives "A_B_ C".
    ''' </summary>
    Function RemoveBadCharFromFilename(ByVal sFileName As String, ByVal sReplacement As String) As String
        For Each c As Char In "\/:*?""<>|"
            sFileName = sFileName.Replace(c, sReplacement)
        Next
        Return sFileName
    End Function

    ''' <summary>
    ''' For example 512 gives "512 bytes", 1536 gives "1.5 KB", 3145728 gives "3.0 MB".
    ''' </summary>
    Function FormatFileSize(ByVal lBytes As Long) As String
        If lBytes < 1024 Then Return lBytes & " bytes"
        If lBytes < 1024 * 1024 Then Return (lBytes / 1024).ToString("0.0") & " KB"
        If lBytes < 1024 * 1024 * 1024 Then Return (lBytes / 1024 / 1024).ToString("0.0") & " MB"
        Return (lBytes / 1024 / 1024 / 1024).ToString("0.0") & " GB"
    End Function

    ''' <summary>
    ''' Returns the text before the first NUL, or the whole string if there is none. For example
    ''' "ab\0c" gives "ab".
    ''' </summary>
    Function TrimNull(ByVal strInStr As String) As String
        If InStr(strInStr, vbNullChar) >= 1 Then
            Return Left(strInStr, InStr(strInStr, vbNullChar) - 1)
        Else
            Return strInStr
        End If
    End Function

#End Region

#Region " Processes "

    ''' <summary>
    ''' True when another instance of this program runs. Under Mono every program runs in the mono
    ''' process, so there the other process's command line is looked at for this program's file.
    ''' </summary>
    Function AlreadyRunning() As Boolean
        Dim pCurrent As Process = Process.GetCurrentProcess()
        Dim asmEntry As Reflection.Assembly = Reflection.Assembly.GetEntryAssembly()
        If asmEntry Is Nothing Then asmEntry = Reflection.Assembly.GetExecutingAssembly()
        Dim sExe As String = GetFileName(asmEntry.Location)
        For Each p As Process In Process.GetProcesses()
            If p.Id <> pCurrent.Id Then
                If p.ProcessName = pCurrent.ProcessName Then Return True
                Dim sCmdLine As String = "/proc/" & p.Id & "/cmdline"
                If p.ProcessName.StartsWith("mono") AndAlso File.Exists(sCmdLine) Then
                    Try
                        For Each sArg As String In File.ReadAllText(sCmdLine).Split(vbNullChar)
                            If String.Compare(GetFileName(sArg), sExe, True) = 0 Then Return True
                        Next
                    Catch ex As Exception
                    End Try
                End If
            End If
        Next
        Return False
    End Function

    Function IsIDE() As Boolean
        Return Debugger.IsAttached
    End Function

    ''' <summary>
    ''' Starts a program, document or web address. A .NET program started on a system other than
    ''' Windows runs under mono with MONO_IOMAP=all, as this program itself is started there.
    ''' </summary>
    Function Run(ByVal sFileSpec As String, Optional ByVal sArguments As String = "") As Boolean
        Try
            Dim psi As New ProcessStartInfo(sFileSpec, sArguments)
            If Environment.OSVersion.Platform = PlatformID.Unix AndAlso sFileSpec.EndsWith(".exe", StringComparison.OrdinalIgnoreCase) _
               AndAlso File.Exists(sFileSpec) AndAlso prvIsDotNetAssembly(sFileSpec) Then
                psi = New ProcessStartInfo("mono", """" & sFileSpec & """ " & sArguments)
                psi.UseShellExecute = False
                psi.EnvironmentVariables("MONO_IOMAP") = "all"
            End If
            Process.Start(psi)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Function prvIsDotNetAssembly(ByVal sFileSpec As String) As Boolean
        Try
            Reflection.AssemblyName.GetAssemblyName(sFileSpec)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Sub Sleep(ByVal iMilliseconds As Integer)
        Threading.Thread.Sleep(iMilliseconds)
    End Sub

    ''' <summary>
    ''' The file's version ("1.2.3.4") and, in dtmFileDate, its last write time.
    ''' </summary>
    Function VersionNumber(ByVal sFileSpec As String, ByRef dtmFileDate As Date) As String
        Try
            dtmFileDate = File.GetLastWriteTime(sFileSpec)
            Dim sVersion As String = FileVersionInfo.GetVersionInfo(sFileSpec).FileVersion
            If IsNothing2(sVersion) Then sVersion = Reflection.AssemblyName.GetAssemblyName(sFileSpec).Version.ToString
            Return sVersion
        Catch ex As Exception
            Return ""
        End Try
    End Function

#End Region

#Region " Null-safe conversions "

    ''' <summary>
    ''' Nothing, DBNull and blank text are "nothing".
    ''' </summary>
    Function IsNothing2(ByVal o As Object) As Boolean
        If o Is Nothing OrElse IsDBNull(o) Then Return True
        Return o.ToString.Trim.Length = 0
    End Function

    ''' <summary>
    ''' As IsNothing2, and the "&lt;None&gt;" entry of a lookup list counts as nothing too.
    ''' </summary>
    Function IsNothing3(ByVal o As Object) As Boolean
        If IsNothing2(o) Then Return True
        Return o.ToString.Trim = "<None>"
    End Function

    Function MNStr(ByVal o As Object) As String
        If o Is Nothing OrElse IsDBNull(o) Then Return ""
        Return o.ToString
    End Function

    Function MNDbl(ByVal o As Object) As Double
        If IsNothing2(o) OrElse Not IsNumeric(o) Then Return 0
        Return CDbl(o)
    End Function

    Function MNSng(ByVal o As Object) As Single
        If IsNothing2(o) OrElse Not IsNumeric(o) Then Return 0
        Return CSng(o)
    End Function

    Function MNInt(ByVal o As Object) As Integer
        If IsNothing2(o) OrElse Not IsNumeric(o) Then Return 0
        Return CInt(o)
    End Function

    Function MNBln(ByVal o As Object) As Boolean
        If IsNothing2(o) Then Return False
        Try
            Return CBool(o)
        Catch ex As InvalidCastException
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Nothing, DBNull, blank or non-date text give Date.MinValue.
    ''' </summary>
    Function MNDate(ByVal o As Object) As Date
        If IsNothing2(o) OrElse Not IsDate(o) Then Return Date.MinValue
        Return CDate(o)
    End Function

    Function cDbl2(ByVal o As Object) As Double
        Return MNDbl(o)
    End Function

    Function cSng2(ByVal o As Object) As Single
        Return MNSng(o)
    End Function

    Function cInt2(ByVal o As Object) As Integer
        Return MNInt(o)
    End Function

    Function CStr2(ByVal o As Object) As String
        Return MNStr(o)
    End Function

#End Region

#Region " Dates "

    ''' <summary>
    ''' The date as text, for example 8/5/2009.
    ''' </summary>
    Function Sd(ByVal dtmDate As Date) As String
        Return dtmDate.ToString("M/d/yyyy", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The date as an SQL date literal with its quotes, for example '2009-08-05', to put into SQL
    ''' text such as "[Date]&lt;" &amp; Sd2(d).
    ''' </summary>
    Function Sd2(ByVal dtmDate As Date) As String
        Return "'" & dtmDate.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture) & "'"
    End Function

    Function GetBeginOfMonth(ByVal dtmDate As Date) As Date
        Return New Date(dtmDate.Year, dtmDate.Month, 1)
    End Function

    Function GetEndOfMonth(ByVal dtmDate As Date) As Date
        Return GetBeginOfMonth(dtmDate).AddMonths(1).AddDays(-1)
    End Function

    Function GetPrevDay(ByVal dtmDate As Date) As Date
        Return dtmDate.Date.AddDays(-1)
    End Function

    Function GetPrevMonth(ByVal dtmDate As Date) As Date
        Return dtmDate.Date.AddMonths(-1)
    End Function

    Function GetDaysInMonth(ByVal dtmDate As Date) As Integer
        Return Date.DaysInMonth(dtmDate.Year, dtmDate.Month)
    End Function

    ''' <summary>
    ''' Whole days from the first date to the second: 8/2 to 8/5 gives 3.
    ''' </summary>
    Function NumberOfDaysBetweenDates(ByVal dtmFrom As Date, ByVal dtmTo As Date) As Integer
        Return (dtmTo.Date - dtmFrom.Date).Days
    End Function

    ''' <summary>
    ''' Every day from the first date to the second, both included: 8/2 to 8/5 gives 4 days.
    ''' </summary>
    Function CreateDateArray(ByVal dtmFrom As Date, ByVal dtmTo As Date) As Date()
        Dim alDates As New List(Of Date)
        Dim dtmDate As Date = dtmFrom.Date
        While dtmDate <= dtmTo.Date
            alDates.Add(dtmDate)
            dtmDate = dtmDate.AddDays(1)
        End While
        Return alDates.ToArray
    End Function

#End Region

#Region " Data "

    ''' <summary>
    ''' Adds the column unless the table already has it; a table that is not there (Nothing) is left
    ''' alone, as prvCreateReport adds the Monthly columns for reports that have no Monthly table.
    ''' </summary>
    Sub DataTableAddColumn(ByVal dt As DataTable, ByVal sColumnName As String, ByVal eDataType As DataType, ByVal bAllowDBNull As Boolean)
        If dt Is Nothing OrElse dt.Columns.Contains(sColumnName) Then Exit Sub
        Dim t As Type
        Select Case eDataType
            Case DataType.Int32
                t = GetType(Integer)
            Case DataType.Boolean
                t = GetType(Boolean)
            Case DataType.Double
                t = GetType(Double)
            Case DataType.Single
                t = GetType(Single)
            Case DataType.DateTime
                t = GetType(Date)
            Case Else
                t = GetType(String)
        End Select
        Dim dc As New DataColumn(sColumnName, t)
        dc.AllowDBNull = bAllowDBNull
        dt.Columns.Add(dc)
    End Sub

    ''' <summary>
    ''' Copies the values of drSource into drDestination, column by column of the table. With no
    ''' destination row a new one is added to the table.
    ''' </summary>
    Sub CloneDataRow(ByVal dt As DataTable, ByVal drSource As DataRow, ByRef drDestination As DataRow)
        Dim bAdd As Boolean = drDestination Is Nothing
        If bAdd Then drDestination = dt.NewRow
        prvCopyDataRow(dt, drSource, drDestination)
        If bAdd Then dt.Rows.Add(drDestination)
    End Sub

    ''' <summary>
    ''' A new row of the table holding drSource's values; the caller adds it.
    ''' </summary>
    Function CloneDataRow(ByVal dt As DataTable, ByVal drSource As DataRow) As DataRow
        Dim drNew As DataRow = dt.NewRow
        prvCopyDataRow(dt, drSource, drNew)
        Return drNew
    End Function

    Private Sub prvCopyDataRow(ByVal dt As DataTable, ByVal drSource As DataRow, ByVal drDestination As DataRow)
        For Each dc As DataColumn In dt.Columns
            If Not dc.ReadOnly AndAlso dc.Expression = "" AndAlso drSource.Table.Columns.Contains(dc.ColumnName) Then
                drDestination(dc.ColumnName) = drSource(dc.ColumnName)
            End If
        Next
    End Sub

    ''' <summary>
    ''' True when a column's current value differs from its original one. A row with no original
    ''' values (just added) counts as modified.
    ''' </summary>
    Function DataRowCheckModified(ByVal dr As DataRow) As Boolean
        If Not dr.HasVersion(DataRowVersion.Original) Then Return True
        If Not dr.HasVersion(DataRowVersion.Current) Then Return True
        For Each dc As DataColumn In dr.Table.Columns
            If Not dr(dc, DataRowVersion.Original).Equals(dr(dc, DataRowVersion.Current)) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' True when every column of dtSource is in dtDestination (and, unless bSourceOnly, every
    ''' column of dtDestination in dtSource). Each missing column is added to sErrors on a line.
    ''' </summary>
    Function DatatableCompareColumns(ByVal dtSource As DataTable, ByVal dtDestination As DataTable, ByRef sErrors As String, ByVal bSourceOnly As Boolean) As Boolean
        Dim bMatch As Boolean = True
        For Each dc As DataColumn In dtSource.Columns
            If Not dtDestination.Columns.Contains(dc.ColumnName) Then
                sErrors &= "Column '" & dc.ColumnName & "' is not in the destination" & vbCrLf
                bMatch = False
            End If
        Next
        If Not bSourceOnly Then
            For Each dc As DataColumn In dtDestination.Columns
                If Not dtSource.Columns.Contains(dc.ColumnName) Then
                    sErrors &= "Column '" & dc.ColumnName & "' is not in the source" & vbCrLf
                    bMatch = False
                End If
            Next
        End If
        Return bMatch
    End Function

    Function GetPrimaryKeysDt(ByVal dt As DataTable) As String()
        Dim aKeys(dt.PrimaryKey.Length - 1) As String
        For i As Integer = 0 To dt.PrimaryKey.Length - 1
            aKeys(i) = dt.PrimaryKey(i).ColumnName
        Next
        Return aKeys
    End Function

    ''' <summary>
    ''' Breaks the message into lines of at most iLineWidth characters, at spaces where it can;
    ''' iNumRows gets the number of lines.
    ''' </summary>
    Function ParseMsgIntoLines(ByVal sMsg As String, ByVal iLineWidth As Integer, ByRef iNumRows As Integer) As String()
        Dim alLines As New List(Of String)
        Dim sRest As String = sMsg.Trim
        While sRest.Length > iLineWidth
            Dim iBreak As Integer = sRest.LastIndexOf(" "c, iLineWidth)
            If iBreak <= 0 Then iBreak = iLineWidth
            alLines.Add(sRest.Substring(0, iBreak).TrimEnd)
            sRest = sRest.Substring(iBreak).TrimStart
        End While
        If sRest.Length > 0 OrElse alLines.Count = 0 Then alLines.Add(sRest)
        iNumRows = alLines.Count
        Return alLines.ToArray
    End Function

    ''' <summary>
    ''' Fills the combo with the rows the SQL selects, showing sDisplayMember (and keeping
    ''' sValueMember as the value when one is given).
    ''' </summary>
    Sub PopulateCombo(ByVal sConnectionString As String, ByVal sSql As String, ByVal cbo As ComboBox, ByVal sDisplayMember As String, ByVal sValueMember As String)
        Dim sdb As New SqlDBCE(sConnectionString)
        Dim dt As DataTable = sdb.ExecuteDt(sSql)
        cbo.DataSource = Nothing
        cbo.DisplayMember = sDisplayMember
        If sValueMember <> "" Then cbo.ValueMember = sValueMember
        cbo.DataSource = dt
    End Sub

    ''' <summary>
    ''' Drops the last iChars characters: "3,4," gives "3,4". A string no longer than that becomes
    ''' empty.
    ''' </summary>
    Function TrimLast(ByVal sText As String, Optional ByVal iChars As Integer = 1) As String
        If sText.Length > iChars Then
            Return sText.Substring(0, sText.Length - iChars)
        Else
            Return ""
        End If
    End Function

#End Region

End Module
