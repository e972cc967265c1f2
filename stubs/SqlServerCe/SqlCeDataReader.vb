' Part of the SQL Server Compact stand-in (System.Data.SqlServerCe): reads SQLite's rows back as the .NET types
' that SQL Server Compact gives for each column's declared type (see SqlCeDialect.FromStored).
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' Friend here, where SQL Server Compact's SqlCeDataReader is public, so code outside this
    ''' assembly cannot name the type.
    ''' </summary>
    Friend NotInheritable Class SqlCeDataReader
        Inherits DbDataReader

        Private ReadOnly m_objInner As SqliteDataReader
        Private ReadOnly m_objCommand As SqliteCommand
        Private m_arrTypes() As Type
        ' The first row of the result is read ahead, so that a column SQLite gives no declared type (an
        ' expression such as Max([Date])) takes the type of its first value; Read then hands it on.
        Private m_blnFirstRead As Boolean
        Private m_blnFirstPending As Boolean

        Friend Sub New(inner As SqliteDataReader, command As SqliteCommand)
            m_objInner = inner
            m_objCommand = command
            prvReadTypes()
        End Sub

        ' The .NET type of each column, from its declared type, or for an expression a date where its first value
        ' is a stored date and an int where it is an integer (COUNT(*) and sums of int columns are int to SQL
        ' Server Compact, 64-bit to SQLite); Nothing where SQLite's own type stands.
        Private Sub prvReadTypes()
            m_blnFirstPending = False
            If m_objInner.IsClosed Then
                m_arrTypes = New Type() {}
                Return
            End If
            ReDim m_arrTypes(m_objInner.FieldCount - 1)
            Try
                m_blnFirstRead = m_objInner.Read()
            Catch ex As SqliteException
                Throw SqlCeException.From(ex)
            End Try
            m_blnFirstPending = True
            For i As Integer = 0 To m_objInner.FieldCount - 1
                Dim strDeclared As String = m_objInner.GetDataTypeName(i)
                m_arrTypes(i) = SqlCeDialect.TypeOfDeclared(strDeclared)
                If String.IsNullOrEmpty(strDeclared) AndAlso m_blnFirstRead AndAlso Not m_objInner.IsDBNull(i) Then
                    If SqlCeDialect.IsStoredDate(m_objInner.GetValue(i)) Then m_arrTypes(i) = GetType(Date)
                    If TypeOf m_objInner.GetValue(i) Is Long Then m_arrTypes(i) = GetType(Integer)
                End If
            Next
        End Sub

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Dim objValue As Object
            Try
                objValue = m_objInner.GetValue(ordinal)
            Catch ex As FormatException
                ' A value that SQLite's reader could not take as its declared type: read it as stored.
                objValue = m_objInner.GetString(ordinal)
            End Try
            Return SqlCeDialect.FromStored(objValue, m_arrTypes(ordinal))
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            If m_arrTypes(ordinal) IsNot Nothing Then Return m_arrTypes(ordinal)
            Return m_objInner.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim dt As DataTable = m_objInner.GetSchemaTable()
            If dt Is Nothing OrElse Not dt.Columns.Contains(SchemaTableColumn.DataType) Then Return dt
            For i As Integer = 0 To Math.Min(dt.Rows.Count, m_arrTypes.Length) - 1
                If m_arrTypes(i) IsNot Nothing Then dt.Rows(i)(SchemaTableColumn.DataType) = m_arrTypes(i)
            Next
            Return dt
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim intCount As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To intCount - 1
                values(i) = GetValue(i)
            Next
            Return intCount
        End Function

        Public Overrides Function Read() As Boolean
            If m_blnFirstPending Then
                m_blnFirstPending = False
                Return m_blnFirstRead
            End If
            Try
                Return m_objInner.Read()
            Catch ex As SqliteException
                Throw SqlCeException.From(ex)
            End Try
        End Function

        Public Overrides Function NextResult() As Boolean
            Dim blnMore As Boolean
            Try
                blnMore = m_objInner.NextResult()
            Catch ex As SqliteException
                Throw SqlCeException.From(ex)
            End Try
            prvReadTypes()
            Return blnMore
        End Function

        Public Overrides Sub Close()
            m_objInner.Close()
            m_objCommand.Dispose()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return m_objInner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return m_objInner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return m_objInner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return m_objInner.RecordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function GetName(ordinal As Integer) As String
            Return m_objInner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return m_objInner.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return m_objInner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return m_objInner.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me, False)
        End Function

        ''' <summary>
        ''' These getters convert whatever GetValue gives with Visual Basic's conversion functions,
        ''' so GetInt32 on a text '12' or on a Double gives a number, where SQL Server Compact's
        ''' reader throws InvalidCastException for a column of another type.
        ''' </summary>
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return CBool(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return CByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return m_objInner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return CChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return m_objInner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return CDate(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return CDec(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return CDbl(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return CSng(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return CType(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return CShort(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return CInt(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return CLng(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return CStr(GetValue(ordinal))
        End Function

    End Class

End Namespace
