' Stands in for System.Data.SqlServerCe.SqlCeCommand of SQL Server Compact: runs its SQL, put into SQLite's
' dialect by SqlCeDialect, on the SQLite connection behind its SqlCeConnection.
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeCommand
        Inherits DbCommand

        Private m_strCommandText As String = ""
        Private m_objConnection As SqlCeConnection
        Private m_objTransaction As SqlCeTransaction
        Private ReadOnly m_objParameters As New SqlCeParameterCollection()

        Public Sub New()
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return m_strCommandText
            End Get
            Set(value As String)
                m_strCommandText = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer

        Public Overrides Property CommandType As CommandType = CommandType.Text

        Public Overrides Property DesignTimeVisible As Boolean = True

        ' None: a data adapter's Update reads the rows affected from ExecuteNonQuery.
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return m_objConnection
            End Get
            Set(value As SqlCeConnection)
                m_objConnection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return m_objConnection
            End Get
            Set(value As DbConnection)
                m_objConnection = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return m_objTransaction
            End Get
            Set(value As SqlCeTransaction)
                m_objTransaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return m_objTransaction
            End Get
            Set(value As DbTransaction)
                m_objTransaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return m_objParameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return m_objParameters
            End Get
        End Property

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing in this stub, whereas SQL Server Compact's own Prepare prepares the command
        ''' on the data source; here each execute builds a fresh SQLite command from the current
        ''' text and parameters instead.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = prvInnerCommand()
                Try
                    Return cmd.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw SqlCeException.From(ex)
                End Try
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As DbDataReader = ExecuteDbDataReader(CommandBehavior.Default)
                If reader.Read() AndAlso reader.FieldCount > 0 Then Return reader.GetValue(0)
                Return Nothing
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Dim cmd As SqliteCommand = prvInnerCommand()
            Try
                Return New SqlCeDataReader(cmd.ExecuteReader(behavior), cmd)
            Catch ex As SqliteException
                cmd.Dispose()
                Throw SqlCeException.From(ex)
            End Try
        End Function

        ' A SQLite command holding this command's SQL in SQLite's dialect and its parameters' stored values.
        Private Function prvInnerCommand() As SqliteCommand
            If m_objConnection Is Nothing OrElse m_objConnection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open and available Connection. " &
                                                    "The connection's current state is Closed.")
            End If
            Dim cmd As New SqliteCommand(SqlCeDialect.Translate(m_strCommandText), m_objConnection.Inner)
            If m_objTransaction IsNot Nothing Then cmd.Transaction = m_objTransaction.Inner
            For Each p As SqlCeParameter In m_objParameters
                cmd.Parameters.Add(New SqliteParameter("@" & SqlCeDialect.ParameterKey(p.ParameterName),
                                                       SqlCeDialect.ToStored(p.Value, p.SqlDbType)))
            Next
            Return cmd
        End Function

    End Class

End Namespace
