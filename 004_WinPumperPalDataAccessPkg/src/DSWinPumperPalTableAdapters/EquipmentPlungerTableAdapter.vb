Imports System.Data.SqlServerCe
Namespace DSWinPumperPalTableAdapters

    Partial Public Class EquipmentPlungerTableAdapter


        ''' <summary>
        ''' Fills the table from the adapter's first command with the caller's filter added as a
        ''' WHERE clause, then restores the original command text.
        ''' </summary>
        Public Function FillByWhere(ByVal dataTable As DSWinPumperPal.EquipmentPlungerDataTable, ByVal WhereClause As String) As Integer

            Dim intIndex As Integer = 0
            Dim strPreviousCommandText As String = ""
            Dim strCommandText As String = ""

            strPreviousCommandText = Me.CommandCollection(0).CommandText

            Try
                Dim strCommand(4) As String
                If WhereClause.Trim.Length > 0 Then
                    ' InStr is 1-based, so for "SELECT * FROM T ORDER BY A" it returns 17, and the
                    ' filter goes before the sort.
                    intIndex = InStr(strPreviousCommandText, "ORDER BY")
                    If intIndex > 0 Then
                        strCommand(0) = strPreviousCommandText.Substring(0, intIndex - 1)
                        strCommand(1) = " WHERE ("
                        strCommand(2) = WhereClause
                        strCommand(3) = ")"
                        strCommand(4) = strPreviousCommandText.Substring(intIndex - 1)

                        strCommandText = String.Concat(strCommand)

                    Else
                        ' With no ORDER BY, the filter is appended at the end.
                        strCommandText = strPreviousCommandText & " WHERE (" & WhereClause & ")"
                    End If
                Else
                    ' A blank clause runs the command unchanged.
                    strCommandText = strPreviousCommandText
                End If

                Me.CommandCollection(0).CommandText = strCommandText

                Return Me.Fill(dataTable)

            Catch ex As Exception
                Throw ex
            Finally
                ' Runs even when Fill throws, so later calls never inherit this filter.
                Me.CommandCollection(0).CommandText = strPreviousCommandText
            End Try

        End Function
    End Class

End Namespace
