' Stands in for System.Data.SqlServerCe.SqlCeCommandBuilder of SQL Server Compact: builds the insert, update and
' delete commands of a SqlCeDataAdapter from its select command's table and key columns, through the command
' builder of System.Data.Common.

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New(adapter As SqlCeDataAdapter)
            QuotePrefix = "["
            QuoteSuffix = "]"
            DataAdapter = adapter
        End Sub

        Public Shadows Function GetInsertCommand() As SqlCeCommand
            Return CType(MyBase.GetInsertCommand(), SqlCeCommand)
        End Function

        Public Shadows Function GetUpdateCommand() As SqlCeCommand
            Return CType(MyBase.GetUpdateCommand(), SqlCeCommand)
        End Function

        Public Shadows Function GetDeleteCommand() As SqlCeCommand
            Return CType(MyBase.GetDeleteCommand(), SqlCeCommand)
        End Function

        ' A parameter's type follows its value (SqlCeParameter), so the schema adds nothing to it.
        Protected Overrides Sub ApplyParameterInfo(parameter As DbParameter, row As DataRow, statementType As StatementType,
                                                   whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "@p" & parameterOrdinal.ToString(CultureInfo.InvariantCulture)
        End Function

        Protected Overrides Function GetParameterName(parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return GetParameterName(parameterOrdinal)
        End Function

        ' The commands are asked for and set on the adapter by its user; no row-updating hook is needed.
        Protected Overrides Sub SetRowUpdatingHandler(adapter As DbDataAdapter)
        End Sub

    End Class

End Namespace
