' Stands in for System.Data.SqlServerCe.SqlCeEngine of SQL Server Compact: creates and compacts a route file,
' which is a SQLite database.
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeEngine
        Implements IDisposable

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            LocalConnectionString = connectionString
        End Sub

        Public Property LocalConnectionString As String = ""

        ' Makes a new, empty database file; an existing file is an error.
        Public Sub CreateDatabase()
            Dim strPath As String = SqlCeDialect.FilePath(LocalConnectionString)
            If File.Exists(strPath) Then
                Throw New SqlCeException("The database file already exists. [ File name = " & strPath & " ]", 25114)
            End If
            Try
                SqliteConnection.CreateFile(strPath)
            Catch ex As IOException
                Throw New SqlCeException(ex.Message & " [ File name = " & strPath & " ]", 25039, ex)
            Catch ex As UnauthorizedAccessException
                Throw New SqlCeException(ex.Message & " [ File name = " & strPath & " ]", 25039, ex)
            End Try
        End Sub

        ' Rebuilds the database to reclaim space, in place when no destination is given.
        Public Sub Compact(destConnectionString As String)
            Using conn As New SqlCeConnection(LocalConnectionString)
                conn.Open()
                Using cmd As New SqliteCommand("VACUUM", conn.Inner)
                    If Not String.IsNullOrEmpty(destConnectionString) Then
                        cmd.CommandText = "VACUUM INTO @dest"
                        cmd.Parameters.Add(New SqliteParameter("@dest", SqlCeDialect.FilePath(destConnectionString)))
                    End If
                    Try
                        cmd.ExecuteNonQuery()
                    Catch ex As SqliteException
                        Throw SqlCeException.From(ex)
                    End Try
                End Using
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Namespace
