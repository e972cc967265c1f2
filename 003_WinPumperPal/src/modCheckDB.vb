Imports System.Data.SqlServerCe
Imports System.Text.RegularExpressions

''' <summary>
''' The route database's check at start-up.
''' </summary>
Module modCheckDB

    ''' <summary>
    ''' False when the connection string names no file, the file is missing, or it can't be read as
    ''' a route database, so that Main offers the route options. A database whose
    ''' Settings.DatabaseVersion is older than the one Templates\WinPumperPal.sql sets is brought up
    ''' to it: the script's tables it lacks are created, the columns it lacks are added, and the
    ''' version is written. iDBVersion gets the database's version.
    ''' </summary>
    Function CheckDB(ByVal sConnString As String) As Boolean
        Dim sDataFileSpec As String = Regex.Replace(sConnString, "^\s*Data Source\s*=\s*", "", RegexOptions.IgnoreCase).Split(";"c)(0).Trim
        If sDataFileSpec = "" OrElse Not FileExists(sDataFileSpec) Then Return False

        Dim sdb As New SqlDBCE(sConnString)
        sdb.ThrowErrors = True
        Try
            sdb.OpenConnection()
            Dim iVersion As Integer = 0
            Dim bSettingsRow As Boolean = False
            If sdb.TableExists("Settings") Then
                Dim dtSettings As DataTable = sdb.ExecuteDt("Select * from Settings")
                bSettingsRow = dtSettings.Rows.Count > 0
                If bSettingsRow Then iVersion = MNInt(dtSettings.Rows(0).Item("DatabaseVersion"))
            End If

            Dim sScript As String = GetFileContents(GetFullFileSpec(".\Templates\WinPumperPal.sql"))
            Dim mVersion As Match = Regex.Match(sScript, "INSERT\s+INTO\s+\[?Settings\]?\s*\(\s*\[?DatabaseVersion\]?\s*,[^)]*\)\s*VALUES\s*\(\s*(\d+)", RegexOptions.IgnoreCase)
            If mVersion.Success AndAlso iVersion < CInt(mVersion.Groups(1).Value) Then
                Dim iScriptVersion As Integer = CInt(mVersion.Groups(1).Value)
                prvUpgradeTables(sdb, sScript)
                Dim p() As SqlCeParameter = {New SqlCeParameter("@DatabaseVersion", iScriptVersion)}
                If bSettingsRow Then
                    sdb.ExecuteNonQueryWithParameters("UPDATE [Settings] SET [DatabaseVersion] = @DatabaseVersion", p, True)
                Else
                    sdb.ExecuteNonQueryWithParameters("INSERT INTO [Settings] ([DatabaseVersion], [LookupVersion]) VALUES (@DatabaseVersion, 0)", p, True)
                End If
                d("CheckDB: " & sDataFileSpec & " brought from version " & iVersion & " to " & iScriptVersion)
                iVersion = iScriptVersion
            End If
            iDBVersion = iVersion
            Return True
        Catch ex As Exception
            ErrMsg("The database '" & sDataFileSpec & "' can not be opened." & vbCrLf & ex.Message, sApp)
            Return False
        Finally
            sdb.CloseConnection()
        End Try
    End Function

    ''' <summary>
    ''' Runs each CREATE TABLE of the script (batches end with a GO line) whose table the database
    ''' lacks, and adds each column of the script's tables that the database's table lacks (without
    ''' NOT NULL, which the rows already there can't meet).
    ''' </summary>
    Private Sub prvUpgradeTables(ByVal sdb As SqlDBCE, ByVal sScript As String)
        For Each sBatch As String In Regex.Split(sScript, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim mTable As Match = Regex.Match(sBatch, "^\s*CREATE\s+TABLE\s+\[?(\w+)\]?\s*\((.*)\)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not mTable.Success Then Continue For
            Dim sTable As String = mTable.Groups(1).Value
            If Not sdb.TableExists(sTable) Then
                sdb.ExecuteNonQuery(sBatch.Trim, True)
                Continue For
            End If
            Dim dtColumns As DataTable = sdb.GetColumns(sTable)
            For Each sLine As String In mTable.Groups(2).Value.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim mColumn As Match = Regex.Match(sLine.Trim.TrimEnd(","c), "^\[(\w+)\]\s+(.*)$")
                If Not mColumn.Success Then Continue For
                If dtColumns.Select("COLUMN_NAME = '" & mColumn.Groups(1).Value & "'").Length = 0 Then
                    Dim sDefinition As String = Regex.Replace(mColumn.Groups(2).Value, "\s*NOT\s+NULL", "", RegexOptions.IgnoreCase)
                    sdb.ExecuteNonQuery("ALTER TABLE [" & sTable & "] ADD [" & mColumn.Groups(1).Value & "] " & sDefinition, True)
                End If
            Next
        Next
    End Sub

End Module
