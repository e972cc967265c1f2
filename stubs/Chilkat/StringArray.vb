' Stand-in for Chilkat.StringArray of Chilkat's .NET library (ChilkatDotNet4): an ordered list of strings.

Public Class StringArray
    Friend ReadOnly Items As New List(Of String)

    Public Function Append(ByVal str As String) As Boolean
        Items.Add(str)
        Return True
    End Function
End Class
