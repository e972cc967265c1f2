Imports System.Data.SqlServerCe

' The start's route check: no route sends Main to the route options; an older route database is
' brought up to the version of the schema script the program ships (Templates\WinPumperPal.sql).
Public Class CheckDBTests
    Implements IDisposable

    ''' <summary>
    ''' Per-test folder for the route databases.
    ''' </summary>
    Private ReadOnly m_sFolder As String = Path.Combine(Path.GetTempPath(), "checkdb-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(m_sFolder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(m_sFolder, True)
    End Sub

    <Fact>
    Public Sub MissingOrUnnamedRoute_IsFalse()
        ' False both for a route file that does not exist and for a connection string that names
        ' none.
        Assert.False(CheckDB("Data Source=" & Path.Combine(m_sFolder, "ACME_0001.sdf")))
        Assert.False(CheckDB("Data Source="))
    End Sub

    <Fact>
    Public Sub OlderDatabase_GetsTheScriptsTablesColumnsAndVersion()
        Dim sConn As String = "Data Source=" & Path.Combine(m_sFolder, "ACME_0001.sdf")
        ' Builds an old route by hand: Settings at DatabaseVersion 0 and LookupVersion 3, and a
        ' Lease table with only its key and one row.
        Using engine As New SqlCeEngine(sConn)
            engine.CreateDatabase()
        End Using
        Using conn As New SqlCeConnection(sConn)
            conn.Open()
            Dim cmd As New SqlCeCommand()
            cmd.Connection = conn
            cmd.CommandText = "CREATE TABLE [Settings] ([DatabaseVersion] int, [LookupVersion] int)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO [Settings] ([DatabaseVersion], [LookupVersion]) VALUES (0, 3)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "CREATE TABLE [Lease] ([PropertyNumber] nvarchar(15) NOT NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO [Lease] ([PropertyNumber]) VALUES ('1001')"
            cmd.ExecuteNonQuery()
        End Using

        ' True once the route is brought up to date.
        Assert.True(CheckDB(sConn))

        Dim sScript As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Templates", "WinPumperPal.sql"))
        ' The expected version is the digits after the script's first "VALUES (": a script holding
        ' "VALUES (12, 0)" there gives 12. This relies on the Settings insert being the first such
        ' match in the script.
        Dim iScriptVersion As Integer = CInt(Text.RegularExpressions.Regex.Match(sScript, "VALUES\s*\(\s*(\d+)").Groups(1).Value)
        Using conn As New SqlCeConnection(sConn)
            conn.Open()
            Dim cmd As New SqlCeCommand()
            cmd.Connection = conn
            cmd.CommandText = "SELECT [DatabaseVersion] FROM [Settings]"
            Assert.Equal(iScriptVersion, CInt(cmd.ExecuteScalar()))
            cmd.CommandText = "SELECT [LookupVersion] FROM [Settings]"
            ' The upgrade sets DatabaseVersion only; LookupVersion keeps its 3.
            Assert.Equal(3, CInt(cmd.ExecuteScalar()))
            cmd.CommandText = "SELECT [LeaseName] FROM [Lease] WHERE [PropertyNumber] = '1001'"
            ' The existing lease row survives, and the added LeaseName column is NULL on it.
            Assert.True(IsDBNull(cmd.ExecuteScalar()))
            cmd.CommandText = "SELECT COUNT(*) FROM [Daily]"
            ' Tables the old route lacked, such as Daily, are created empty.
            Assert.Equal(0, CInt(cmd.ExecuteScalar()))
        End Using
    End Sub

    ' A version 1 route, whose Contact table has no name, address or phones, gets them at start.
    <Fact>
    Public Sub Version1Route_GetsTheContactsNameAddressAndPhones()
        Dim sConn As String = "Data Source=" & Path.Combine(m_sFolder, "ACME_0001.sdf")
        Using engine As New SqlCeEngine(sConn)
            engine.CreateDatabase()
        End Using
        Using conn As New SqlCeConnection(sConn)
            conn.Open()
            Dim cmd As New SqlCeCommand()
            cmd.Connection = conn
            cmd.CommandText = "CREATE TABLE [Settings] ([DatabaseVersion] int, [LookupVersion] int)"
            cmd.ExecuteNonQuery()
            ' The route is at version 1, and its Contact table has only three columns.
            cmd.CommandText = "INSERT INTO [Settings] ([DatabaseVersion], [LookupVersion]) VALUES (1, 0)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "CREATE TABLE [Contact] ([PumperNo] int NOT NULL, [IsActive] bit, [CompanyName] nvarchar(50))"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO [Contact] ([PumperNo], [IsActive], [CompanyName]) VALUES (1, 1, 'Acme Oil')"
            cmd.ExecuteNonQuery()
        End Using

        ' True once the missing Contact columns are added.
        Assert.True(CheckDB(sConn))

        Dim dt As New DataTable
        Using conn As New SqlCeConnection(sConn)
            conn.Open()
            Dim cmd As New SqlCeCommand()
            cmd.Connection = conn
            ' CompanyName is the select list's first column, followed by the nine added ones.
            cmd.CommandText = "SELECT [CompanyName], [ContactName], [Address], [City], [State], [ZipCode], [WorkPhone], [HomePhone], [FaxNumber], [MobileNumber] FROM [Contact] WHERE [PumperNo] = 1"
            Dim da As New SqlCeDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("Acme Oil", dt.Rows(0).Item("CompanyName"))
        ' Columns 1 to 9 are the nine added columns, all NULL on the row that was already there.
        For i As Integer = 1 To 9
            Assert.True(IsDBNull(dt.Rows(0).Item(i)))
        Next
    End Sub

    ' The newest lookup file is the highest version number, not the last name in text order.
    <Fact>
    Public Sub LookupFilesV9AndV10_Version10IsLoaded()
        Dim sTemplates As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Templates")
        ' In text order "LookupV10.csv" comes before "LookupV9.csv" ('1' < '9'), so picking the
        ' last name would load version 9.
        Dim aAdded() As String = {Path.Combine(sTemplates, "LookupV9.csv"), Path.Combine(sTemplates, "LookupV10.csv")}
        Try
            For Each sFile As String In aAdded
                ' Both copies are made from LookupV1.csv, so their file names alone tell them
                ' apart.
                File.Copy(Path.Combine(sTemplates, "LookupV1.csv"), sFile)
            Next
            Using p As New RouteRun()
                Dim sRoute As String = p.NewRoute("ACME", 7)
                p.Start(sRoute, #8/5/2009#)
                ' Starting the route loads the highest-numbered lookup file.
                Assert.Equal(10, CInt(p.Scalar(sRoute, "SELECT LookupVersion FROM Settings")))
            End Using
        Finally
            ' The copies are removed even on failure, so other tests see only the shipped lookup
            ' files.
            For Each sFile As String In aAdded
                File.Delete(sFile)
            Next
        End Try
    End Sub

End Class
