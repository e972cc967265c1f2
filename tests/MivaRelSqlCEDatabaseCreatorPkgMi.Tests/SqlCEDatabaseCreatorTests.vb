Imports System.Data.SqlServerCe
Imports MivaRel.SqlCEDatabaseCreatorPkg.MivaRel.SqlCEDatabaseCreator

' Part 001's job: a new route database made from a script whose batches are split by GO and CR LF,
' as the program's Create Route dialog calls it.
Public Class SqlCEDatabaseCreatorTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own folder under the temp folder, so the script and the .sdf of one test
    ''' never meet another's; Dispose removes the folder with everything in it.
    ''' </summary>
    Private ReadOnly m_strFolder As String = Path.Combine(Path.GetTempPath(), "p001-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(m_strFolder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(m_strFolder, True)
    End Sub

    ''' <summary>
    ''' objCreator is ByRef and assigned before Create runs, so a caller still holds the creator,
    ''' and its ErrorsLog, when Create returns False or throws.
    ''' </summary>
    Private Function prvCreate(strScript As String, ByRef objCreator As SqlCEDatabaseCreator) As Boolean
        Dim strScriptFile As String = Path.Combine(m_strFolder, "WinPumperPal.sql")
        File.WriteAllText(strScriptFile, strScript)
        objCreator = New SqlCEDatabaseCreator()
        ' The separator carries the line break, so each batch in the scripts below ends with
        ' vbCrLf & "GO" & vbCrLf.
        objCreator.CommandSeparator = "GO" & vbCrLf
        Return objCreator.Create(Path.Combine(m_strFolder, "Route_0001.sdf"), strScriptFile)
    End Function

    <Fact>
    Public Sub Create_RunsEachBatchOfTheScript()
        Dim strScript As String =
            "CREATE TABLE [Lease] ([PropertyNumber] nvarchar(15) NOT NULL, [LeaseName] nvarchar(40), " &
            "CONSTRAINT [PK_Lease] PRIMARY KEY ([PropertyNumber]))" & vbCrLf & "GO" & vbCrLf &
            "CREATE TABLE [Settings] ([DatabaseVersion] int, [LookupVersion] int)" & vbCrLf & "GO" & vbCrLf &
            "INSERT INTO [Lease] ([PropertyNumber], [LeaseName]) VALUES ('1001', 'Smith #1')" & vbCrLf & "GO" & vbCrLf
        Dim objCreator As SqlCEDatabaseCreator = Nothing

        ' ErrorsLog is the assertion's message, so a failure shows what the creator logged.
        Assert.True(prvCreate(strScript, objCreator), objCreator.ErrorsLog)

        Using conn As New SqlCeConnection("Data Source=" & Path.Combine(m_strFolder, "Route_0001.sdf"))
            conn.Open()
            Dim cmd As New SqlCeCommand()
            cmd.Connection = conn
            cmd.CommandText = "SELECT LeaseName FROM Lease WHERE PropertyNumber = '1001'"
            ' The inserted row reads back, so the third batch ran after the batch that made its
            ' table.
            Assert.Equal("Smith #1", cmd.ExecuteScalar())
            cmd.CommandText = "SELECT COUNT(*) FROM Settings"
            ' Settings exists with no rows: its batch only created the table.
            Assert.Equal(0, CInt(cmd.ExecuteScalar()))
        End Using
    End Sub

    <Fact>
    Public Sub Create_BadStatement_ReturnsFalseAndLogsIt()
        Dim strScript As String =
            "CREATE TABLE [Lease] ([PropertyNumber] nvarchar(15) NOT NULL)" & vbCrLf & "GO" & vbCrLf &
            "CREATE TABLLE [Pumper] ([PumperNo] int)" & vbCrLf & "GO" & vbCrLf &
            "CREATE TABLE [Settings] ([DatabaseVersion] int)" & vbCrLf & "GO" & vbCrLf
        Dim objCreator As SqlCEDatabaseCreator = Nothing

        Assert.False(prvCreate(strScript, objCreator))

        ' The failing batch appears word for word in the log, while the Settings batch that
        ' follows it does not.
        Assert.Contains("CREATE TABLLE [Pumper] ([PumperNo] int)", objCreator.ErrorsLog)
        Assert.DoesNotContain("[Settings]", objCreator.ErrorsLog)
        Using conn As New SqlCeConnection("Data Source=" & Path.Combine(m_strFolder, "Route_0001.sdf"))
            conn.Open()
            Dim cmd As New SqlCeCommand()
            cmd.Connection = conn
            cmd.CommandText = "SELECT COUNT(*) FROM Settings"
            ' The count query would fail without the table, so the batch after the failing one
            ' still ran; Create goes on past a failure and reports it only through False and the
            ' log.
            Assert.Equal(0, CInt(cmd.ExecuteScalar()))
        End Using
    End Sub

    <Fact>
    Public Sub Create_ExistingFile_Throws()
        ' An empty file already sits at the database path.
        File.WriteAllText(Path.Combine(m_strFolder, "Route_0001.sdf"), "")
        Dim objCreator As SqlCEDatabaseCreator = Nothing

        ' The expected result is an exception whose message says the file exists, not a False
        ' return; ThrowsAny also accepts derived exception types.
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Function() prvCreate("CREATE TABLE [Lease] ([PropertyNumber] nvarchar(15))", objCreator))

        Assert.Contains("already exists", ex.Message)
    End Sub

End Class
