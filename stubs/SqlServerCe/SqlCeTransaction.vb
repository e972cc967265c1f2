' Stands in for System.Data.SqlServerCe.SqlCeTransaction of SQL Server Compact: a SQLite transaction.
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeTransaction
        Inherits DbTransaction

        Private ReadOnly m_objConnection As SqlCeConnection
        Private ReadOnly m_objInner As SqliteTransaction

        Friend Sub New(connection As SqlCeConnection, inner As SqliteTransaction)
            m_objConnection = connection
            m_objInner = inner
        End Sub

        Public Shadows ReadOnly Property Connection As SqlCeConnection
            Get
                Return m_objConnection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return m_objConnection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return m_objInner.IsolationLevel
            End Get
        End Property

        ''' <summary>
        ''' SQL Server Compact's transaction also has a Commit(CommitMode) overload that chooses how
        ''' the commit is flushed. This stub has only the plain Commit, which commits the SQLite
        ''' transaction.
        ''' </summary>
        Public Overrides Sub Commit()
            Try
                m_objInner.Commit()
            Catch ex As SqliteException
                Throw SqlCeException.From(ex)
            End Try
        End Sub

        Public Overrides Sub Rollback()
            Try
                m_objInner.Rollback()
            Catch ex As SqliteException
                Throw SqlCeException.From(ex)
            End Try
        End Sub

        Friend ReadOnly Property Inner As SqliteTransaction
            Get
                Return m_objInner
            End Get
        End Property

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then m_objInner.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
