Namespace DSWinPumperPalTableAdapters
    Partial Class EquipmentWellTableAdapter


        ''' <summary>
        ''' Runs the adapter's first command with WhereClause spliced in as "WHERE (...)" and
        ''' returns Fill's row count; a blank clause runs the query as it stands.
        ''' </summary>
        Public Function FillByWhere(ByVal dataTable As DSWinPumperPal.EquipmentWellDataTable, ByVal WhereClause As String) As Integer
            Dim L As Integer
            Dim SQLStr As String = ""
            Dim OldQuery As String
            ' Kept so the Finally block can put the original text back, leaving later Fill calls
            ' unaffected even when Fill throws.
            OldQuery = CommandCollection(0).CommandText
            Try
                If WhereClause.Trim.Length > 0 Then
                    L = InStr(OldQuery, "ORDER BY")
                    ' The clause goes before "ORDER BY" when present, so "SELECT * FROM T ORDER BY
                    ' Id" with "A=1" becomes "SELECT * FROM T  WHERE (A=1)ORDER BY Id".
                    If L > 0 Then SQLStr = OldQuery.Substring(0, L - 1) & " WHERE (" & WhereClause & ")" & OldQuery.Substring(L - 1) Else SQLStr = OldQuery & " WHERE (" & WhereClause & ")"
                Else
                    SQLStr = OldQuery
                End If
                CommandCollection(0).CommandText = SQLStr
                Return Fill(dataTable)
            Catch ex As Exception
                Throw ex
            Finally
                CommandCollection(0).CommandText = OldQuery
            End Try
        End Function 'FillByWhere

    End Class

End Namespace 'WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters
