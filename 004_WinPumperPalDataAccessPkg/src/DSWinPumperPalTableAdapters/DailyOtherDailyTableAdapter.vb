Namespace DSWinPumperPalTableAdapters

    Partial Public Class DailyOtherDailyTableAdapter

        Public Function FillByWhere(ByVal dataTable As DSWinPumperPal.DailyOtherDailyDataTable, ByVal WhereClause As String) As Integer
            Dim pos As Integer
            Dim OriginalCommand As String = ""
            Dim WInWhere As String = CommandCollection(0).CommandText
            Try
                If WhereClause.Trim.Length > 0 Then
                    pos = InStr(WInWhere, "ORDER BY")
                    If pos > 0 Then
                        OriginalCommand = _
                            WInWhere.Substring(0, pos - 1) & _
                            " WHERE (" & WhereClause & ")" & _
                            WInWhere.Substring(pos - 1)
                    Else
                        OriginalCommand = WInWhere & " WHERE (" & WhereClause & ")"
                    End If
                Else
                    OriginalCommand = WInWhere
                End If
                CommandCollection(0).CommandText = OriginalCommand
                Return Fill(dataTable)
            Catch ex As System.Exception
                Throw ex
            Finally
                CommandCollection(0).CommandText = WInWhere
            End Try
        End Function

    End Class

End Namespace
