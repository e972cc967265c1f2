' Stands in for System.Data.SqlServerCe.SqlCeConnection of SQL Server Compact: a route file (.sdf) is a SQLite
' database, opened through Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeConnection
        Inherits DbConnection

        Private m_strConnectionString As String = ""
        Private m_objInner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            m_strConnectionString = If(connectionString, "")
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return m_strConnectionString
            End Get
            Set(value As String)
                m_strConnectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return SqlCeDialect.FilePath(m_strConnectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Gives the version of the SQLite library behind the connection, where SQL Server
                ' Compact's connection gives its own engine's version number.
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If m_objInner Is Nothing Then Return ConnectionState.Closed
                Return m_objInner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If m_objInner IsNot Nothing Then
                Throw New InvalidOperationException("The connection is already open.")
            End If
            Dim strPath As String = SqlCeDialect.FilePath(m_strConnectionString)
            If strPath = "" OrElse Not File.Exists(strPath) Then
                Throw New SqlCeException("The database file cannot be found. Check the path to the database. [ Data Source = " &
                                         strPath & " ]", 25046)
            End If
            Dim objBuilder As New SqliteConnectionStringBuilder()
            objBuilder.DataSource = strPath
            objBuilder.Version = 3
            objBuilder.FailIfMissing = True
            Dim objInner As New SqliteConnection(objBuilder.ConnectionString)
            Try
                objInner.Open()
                ' SQL Server Compact enforces a database's foreign keys and their cascades; SQLite only when asked.
                Using objPragma As SqliteCommand = objInner.CreateCommand()
                    objPragma.CommandText = "PRAGMA foreign_keys = ON"
                    objPragma.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                objInner.Dispose()
                Throw SqlCeException.From(ex)
            End Try
            m_objInner = objInner
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If m_objInner Is Nothing Then Return
            m_objInner.Dispose()
            m_objInner = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException("A route database holds one database.")
        End Sub

        Public Shadows Function BeginTransaction() As SqlCeTransaction
            Return CType(BeginDbTransaction(IsolationLevel.Unspecified), SqlCeTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Try
                ' The isolation level asked for is ignored and SQLite's default transaction
                ' begins, where SQL Server Compact honours levels such as ReadCommitted and
                ' Serializable.
                Return New SqlCeTransaction(Me, Inner.BeginTransaction())
            Catch ex As SqliteException
                Throw SqlCeException.From(ex)
            End Try
        End Function

        Public Shadows Function CreateCommand() As SqlCeCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ' The open SQLite connection behind this one.
        Friend ReadOnly Property Inner As SqliteConnection
            Get
                If m_objInner Is Nothing Then
                    Throw New InvalidOperationException("The connection is not open. The connection's current state is Closed.")
                End If
                Return m_objInner
            End Get
        End Property

    End Class

End Namespace
