Namespace DSWinPumperPalTableAdapters

    Partial Public Class DailyStatusTableAdapter
        Public Function FillByWhere(ByVal dataTable As DSWinPumperPal.DailyStatusDataTable, ByVal WhereClause As String) As Integer
            Dim tmp1 As Integer

            Dim newText As String = ""
            Dim tmpText As String = Me.CommandCollection(0).CommandText

            Try

                If WhereClause.Trim.Length > 0 Then
                    tmp1 = InStr(tmpText, "ORDER BY")
                    If tmp1 > 0 Then
                        newText = tmpText.Substring(0, tmp1 - 1) & " WHERE (" & WhereClause & ")" & tmpText.Substring(tmp1 - 1)
                    Else
                        newText = tmpText & " WHERE (" & WhereClause & ")"
                    End If
                Else
                    newText = tmpText
                End If

                Me.CommandCollection(0).CommandText = newText

                Return Me.Fill(dataTable)

            Catch ex As Exception

                Throw ex

            Finally

                Me.CommandCollection(0).CommandText = tmpText

            End Try

        End Function
    End Class

End Namespace
