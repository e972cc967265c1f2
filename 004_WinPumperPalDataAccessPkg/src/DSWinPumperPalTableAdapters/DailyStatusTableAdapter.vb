Namespace DSWinPumperPalTableAdapters

    Partial Public Class DailyStatusTableAdapter
        ''' <summary>
        ''' Temporarily rewrites the first stored command with an extra WHERE condition, then
        ''' returns Fill's row count.
        ''' </summary>
        Public Function FillByWhere(ByVal dataTable As DSWinPumperPal.DailyStatusDataTable, ByVal WhereClause As String) As Integer
            Dim intOrder As Integer

            Dim commandText As String = ""
            Dim selectText As String = Me.CommandCollection(0).CommandText

            Try

                ' A blank or whitespace-only clause leaves the select text unchanged.
                If WhereClause.Trim.Length > 0 Then
                    intOrder = InStr(selectText, "ORDER BY")
                    If intOrder > 0 Then
                        ' InStr is 1-based, so the filter lands just before ORDER BY, e.g. "SELECT
                        ' a FROM t ORDER BY a" becomes "SELECT a FROM t  WHERE (x=1)ORDER BY a".
                        commandText = selectText.Substring(0, intOrder - 1) & " WHERE (" & WhereClause & ")" & selectText.Substring(intOrder - 1)
                    Else
                        commandText = selectText & " WHERE (" & WhereClause & ")"
                    End If
                Else
                    commandText = selectText
                End If

                Me.CommandCollection(0).CommandText = commandText

                Return Me.Fill(dataTable)

            Catch ex As Exception

                Throw ex

            Finally

                ' Restoring the original text keeps later Fill or FillByWhere calls from
                ' inheriting or stacking this filter.
                Me.CommandCollection(0).CommandText = selectText

            End Try

        End Function
    End Class

End Namespace
