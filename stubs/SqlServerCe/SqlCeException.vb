' Stands in for System.Data.SqlServerCe.SqlCeException of SQL Server Compact: carries SQLite's errors, with
' SQLite's result code as NativeError.
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    <Serializable>
    Public NotInheritable Class SqlCeException
        Inherits DbException

        Private ReadOnly m_intNativeError As Integer

        Public Sub New(message As String, nativeError As Integer, Optional innerException As Exception = Nothing)
            MyBase.New(message, innerException)
            m_intNativeError = nativeError
        End Sub

        Public ReadOnly Property NativeError As Integer
            Get
                Return m_intNativeError
            End Get
        End Property

        Friend Shared Function From(ex As SqliteException) As SqlCeException
            Return New SqlCeException(ex.Message, CInt(ex.ErrorCode), ex)
        End Function

    End Class

End Namespace
