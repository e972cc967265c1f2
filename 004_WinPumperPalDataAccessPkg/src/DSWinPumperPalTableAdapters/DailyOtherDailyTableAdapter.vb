Namespace DSWinPumperPalTableAdapters

    Partial Public Class DailyOtherDailyTableAdapter

        ''' <summary>
        ''' Adds the caller's condition to the first command's query only for this one Fill, then
        ''' puts the original query back, and returns the row count from Fill.
        ''' </summary>
        Public Function FillByWhere(ByVal dataTable As DSWinPumperPal.DailyOtherDailyDataTable, ByVal WhereClause As String) As Integer
            Dim pos As Integer
            Dim commandText As String = ""
            Dim selectText As String = CommandCollection(0).CommandText
            Try
                If WhereClause.Trim.Length > 0 Then
                    ' InStr is 1-based, so pos - 1 is the 0-based split point: for "SELECT * FROM
                    ' T ORDER BY X", pos is 17 and the WHERE goes just before "ORDER BY".
                    pos = InStr(selectText, "ORDER BY")
                    If pos > 0 Then
                        commandText = _
                            selectText.Substring(0, pos - 1) & _
                            " WHERE (" & WhereClause & ")" & _
                            selectText.Substring(pos - 1)
                    Else
                        commandText = selectText & " WHERE (" & WhereClause & ")"
                    End If
                Else
                    ' A blank or all-space clause runs the query unchanged. A Nothing clause
                    ' throws at Trim.
                    commandText = selectText
                End If
                CommandCollection(0).CommandText = commandText
                Return Fill(dataTable)
            Catch ex As System.Exception
                Throw ex
            Finally
                ' Putting the original text back even after an exception keeps later Fill calls
                ' from keeping this filter.
                CommandCollection(0).CommandText = selectText
            End Try
        End Function

    End Class

End Namespace
