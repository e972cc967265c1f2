' Stands in for System.Data.SqlServerCe.SqlCeParameterCollection of SQL Server Compact: the parameters of a
' SqlCeCommand.

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly m_lstItems As New List(Of SqlCeParameter)

        Friend Sub New()
        End Sub

        ''' <summary>
        ''' SQL Server Compact's collection also has AddWithValue and Add overloads that take a
        ''' parameter name with a value or a SqlDbType. This stub has only this typed Add and the
        ''' Object form below.
        ''' </summary>
        Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
            m_lstItems.Add(value)
            Return value
        End Function

        Default Public Shadows Property Item(index As Integer) As SqlCeParameter
            Get
                Return m_lstItems(index)
            End Get
            Set(value As SqlCeParameter)
                m_lstItems(index) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return m_lstItems.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return CType(m_lstItems, ICollection).SyncRoot
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            m_lstItems.Add(CType(value, SqlCeParameter))
            Return m_lstItems.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each objValue As Object In values
                Add(objValue)
            Next
        End Sub

        Public Overrides Sub Clear()
            m_lstItems.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(m_lstItems, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return m_lstItems.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return m_lstItems.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Dim strName As String = SqlCeDialect.ParameterKey(parameterName)
            Return m_lstItems.FindIndex(Function(p) String.Equals(SqlCeDialect.ParameterKey(p.ParameterName), strName,
                                                                  StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            m_lstItems.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            m_lstItems.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            m_lstItems.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            m_lstItems.RemoveAt(prvIndexOrThrow(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return m_lstItems(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return m_lstItems(prvIndexOrThrow(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            m_lstItems(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            m_lstItems(prvIndexOrThrow(parameterName)) = CType(value, SqlCeParameter)
        End Sub

        Private Function prvIndexOrThrow(parameterName As String) As Integer
            Dim intIndex As Integer = IndexOf(parameterName)
            If intIndex < 0 Then
                Throw New IndexOutOfRangeException("A SqlCeParameter with ParameterName '" & parameterName &
                                                   "' is not contained by this SqlCeParameterCollection.")
            End If
            Return intIndex
        End Function

    End Class

End Namespace
