Namespace DSWinPumperPalTableAdapters
Partial Class DailyOtherMonthlyTableAdapter
    ''' <summary>
    ''' Lets you add a WHERE statement to the
    ''' SELECT SQL in case you want to filter the table.
    ''' </summary>
    ''' <param name="dataTable">Data table to fill</param>
    ''' <param name="WhereClause">WHERE clause to filter table results with
    ''' (for example: &quot;column_x = 'value'&quot; or 
    ''' &quot;Upper(column_y) = 'VALUE'&quot;, but always remember to take
    ''' advantage of your database's engine by using bind variables.</param>
    ''' <returns>Number of rows matching the WHERE clause</returns>
    Public Function FillByWhere(ByVal dataTable As DSWinPumperPal.DailyOtherMonthlyDataTable, ByVal WhereClause As String) As Integer
        Dim intOrder As Integer
        Dim commandText As String = ""
        Dim selectText As String = Me.CommandCollection(0).CommandText

        Try
            If WhereClause.Trim.Length > 0 Then
                intOrder = InStr(selectText, "ORDER BY")

                If intOrder > 0 Then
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
            Me.CommandCollection(0).CommandText = selectText
        End Try
    End Function
End Class
End Namespace
