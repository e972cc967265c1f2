' Stands in for System.Data.SqlServerCe.SqlCeParameter of SQL Server Compact: a named value that is handed to
' SQLite in the stored form of its type (see SqlCeDialect).

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeParameter
        Inherits DbParameter

        Private m_strName As String = ""
        Private m_objValue As Object
        Private m_eSqlDbType As SqlDbType = SqlDbType.NVarChar
        Private m_blnTypeSet As Boolean
        Private m_eDirection As ParameterDirection = ParameterDirection.Input
        Private m_strSourceColumn As String = ""
        Private m_eSourceVersion As DataRowVersion = DataRowVersion.Current

        Public Sub New()
        End Sub

        ''' <summary>
        ''' SQL Server Compact's SqlCeParameter also has constructors that take a name with a
        ''' SqlDbType, and optionally a size and a source column. This stub offers only the empty,
        ''' name-and-value and full forms.
        ''' </summary>
        Public Sub New(parameterName As String, value As Object)
            m_strName = If(parameterName, "")
            m_objValue = value
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                       sourceVersion As DataRowVersion, value As Object)
            m_strName = If(parameterName, "")
            Me.SqlDbType = dbType
            Me.Size = size
            m_eDirection = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            m_strSourceColumn = If(sourceColumn, "")
            m_eSourceVersion = sourceVersion
            m_objValue = value
        End Sub

        Public Overrides Property ParameterName As String
            Get
                Return m_strName
            End Get
            Set(value As String)
                m_strName = If(value, "")
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return m_objValue
            End Get
            Set(value As Object)
                m_objValue = value
            End Set
        End Property

        ' Set explicitly, or else inferred from the value as SQL Server Compact does.
        Public Property SqlDbType As SqlDbType
            Get
                If m_blnTypeSet Then Return m_eSqlDbType
                Return SqlCeDialect.InferSqlDbType(m_objValue)
            End Get
            Set(value As SqlDbType)
                m_eSqlDbType = value
                m_blnTypeSet = True
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Return SqlCeDialect.ToDbType(SqlDbType)
            End Get
            Set(value As DbType)
                SqlDbType = SqlCeDialect.ToSqlDbType(value)
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            m_blnTypeSet = False
        End Sub

        Public Overrides Property Direction As ParameterDirection
            Get
                Return m_eDirection
            End Get
            Set(value As ParameterDirection)
                m_eDirection = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean

        Public Overrides Property Size As Integer

        Public Overrides Property Precision As Byte

        Public Overrides Property Scale As Byte

        Public Overrides Property SourceColumn As String
            Get
                Return m_strSourceColumn
            End Get
            Set(value As String)
                m_strSourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return m_eSourceVersion
            End Get
            Set(value As DataRowVersion)
                m_eSourceVersion = value
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return m_strName
        End Function

    End Class

End Namespace
