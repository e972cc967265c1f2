' Runs parameterized SQL Server Compact queries through a shared
' WinPumperPal_DataAccessPkg.SqlDBCE object and writes a DataTable's rows back to a named table.
' GetDt, GetDr and RunNonQuery pack up to four name/value pairs into a SqlCeParameter array and
' pass it to the SqlDBCE execute methods. UpdateDataTable reads the target table's schema through
' a data adapter, then handles each source row. It deletes rows marked Deleted with SQL from
' BuildDeleteFromDataRow, and inserts or updates the others through the adapter after finding them
' by key with BuildSelectFromDataRow. Both builders expect the same primary-key names and produce
' identical WHERE criteria.
Imports System.Data.SqlServerCe
Imports System.Windows.Forms

Module SqlDBCE3


    ''' <summary>
    ''' Returns the table produced by sSql, with optional named parameters bound to their values.
    ''' </summary>
    Public Function GetDt(ByVal s As WinPumperPal_DataAccessPkg.SqlDBCE, _
             ByVal sSql As String, _
            Optional ByVal sParameterName1 As String = "", _
            Optional ByVal oParameterValue1 As Object = Nothing, _
             Optional ByVal sParameterName2 As String = "", _
            Optional ByVal oParameterValue2 As Object = Nothing, _
             Optional ByVal sParameterName3 As String = "", _
            Optional ByVal oParameterValue3 As Object = Nothing, _
             Optional ByVal sParameterName4 As String = "", _
            Optional ByVal oParameterValue4 As Object = Nothing) As DataTable
        Dim dt As New Datatable
        Dim iParamCount As Integer

        ' The highest non-empty parameter name sets the count. With none given the count stays 0,
        ' and Dim oParameters(-1) makes a zero-length array, so the query runs unparameterized.
        If sParameterName1 <> "" Then iParamCount = 1
        If sParameterName2 <> "" Then iParamCount = 2
        If sParameterName3 <> "" Then iParamCount = 3
        If sParameterName4 <> "" Then iParamCount = 4
        Dim oParameters(iParamCount - 1) As SqlCeParameter

        If iParamCount >= 1 Then
            oParameters(0) = New SqlCeParameter(sParameterName1, oParameterValue1)
        End If
        If iParamCount >= 2 Then
            oParameters(1) = New SqlCeParameter(sParameterName2, oParameterValue2)
        End If
        If iParamCount >= 3 Then
            oParameters(2) = New SqlCeParameter(sParameterName3, oParameterValue3)
        End If
        If iParamCount = 4 Then
            oParameters(3) = New SqlCeParameter(sParameterName4, oParameterValue4)
        End If

        dt = s.ExecuteDtWithParameters(sSql, oParameters)

        Return dt


    End Function
    ''' <summary>
    ''' Executes a statement that needs at least one parameter. It returns the affected-row count,
    ''' or 0 with the exception text in sErrMsg if anything throws.
    ''' </summary>
    Public Function RunNonQuery(ByVal s As WinPumperPal_DataAccessPkg.SqlDBCE, _
                ByVal sSql As String, _
               ByVal sParameterName1 As String, _
               ByVal oParameterValue1 As Object, ByRef sErrMsg As String, _
                Optional ByVal sParameterName2 As String = "", _
               Optional ByVal oParameterValue2 As Object = Nothing, _
                Optional ByVal sParameterName3 As String = "", _
               Optional ByVal oParameterValue3 As Object = Nothing, _
                Optional ByVal sParameterName4 As String = "", _
               Optional ByVal oParameterValue4 As Object = Nothing) As Integer
        Dim iParamCount As Integer
        sErrMsg = ""
        Dim iRecsAffected As Integer = 0
        Dim dt As New Datatable

        Try

            ' The count here means extra parameters beyond the required first one, so the array
            ' upper bound equals it. For example, names 1 and 2 give count 1 and two slots.
            If sParameterName2 <> "" Then iParamCount = 1
            If sParameterName3 <> "" Then iParamCount = 2
            If sParameterName4 <> "" Then iParamCount = 3

            Dim oParameters(iParamCount) As SqlCeParameter
            oParameters(0) = New SqlCeParameter(sParameterName1, oParameterValue1)
            If iParamCount >= 1 Then
                oParameters(1) = New SqlCeParameter(sParameterName2, oParameterValue2)
            End If
            If iParamCount >= 2 Then
                oParameters(2) = New SqlCeParameter(sParameterName3, oParameterValue3)
            End If
            If iParamCount = 3 Then
                oParameters(3) = New SqlCeParameter(sParameterName4, oParameterValue4)
            End If


            iRecsAffected = s.ExecuteNonQueryWithParameters(sSql, oParameters, False)

        Catch ex As Exception
            ' iRecsAffected keeps its initial 0 when the call throws, so callers see 0 together
            ' with a non-empty sErrMsg.
            sErrMsg = ex.Message
        End Try
        Return iRecsAffected


    End Function


    ''' <summary>
    ''' Same parameter packing as RunNonQuery, but it returns only the first row of the result, or
    ''' Nothing when the query matches no rows.
    ''' </summary>
    Public Function GetDr(ByVal s As WinPumperPal_DataAccessPkg.SqlDBCE, _
          ByVal sSql As String, _
         ByVal sParameterName1 As String, _
         ByVal oParameterValue1 As Object, _
          Optional ByVal sParameterName2 As String = "", _
         Optional ByVal oParameterValue2 As Object = Nothing, _
          Optional ByVal sParameterName3 As String = "", _
         Optional ByVal oParameterValue3 As Object = Nothing, _
          Optional ByVal sParameterName4 As String = "", _
         Optional ByVal oParameterValue4 As Object = Nothing) As DataRow

        Dim dt As New Datatable
        Dim iParamCount As Integer

        If sParameterName2 <> "" Then iParamCount = 1
        If sParameterName3 <> "" Then iParamCount = 2
        If sParameterName4 <> "" Then iParamCount = 3

        Dim oParameters(iParamCount) As SqlCeParameter
        oParameters(0) = New SqlCeParameter(sParameterName1, oParameterValue1)

        If iParamCount >= 1 Then
            oParameters(1) = New SqlCeParameter(sParameterName2, oParameterValue2)
        End If
        If iParamCount >= 2 Then
            oParameters(2) = New SqlCeParameter(sParameterName3, oParameterValue3)
        End If
        If iParamCount = 3 Then
            oParameters(3) = New SqlCeParameter(sParameterName4, oParameterValue4)
        End If

        dt = s.ExecuteDtWithParameters(sSql, oParameters)

        If dt.Rows.Count > 0 Then
            Return dt.Rows(0)
        Else
            Return Nothing
        End If


    End Function
    ''' <summary>
    ''' Pushes every row of dt into sTableName. Rows marked Deleted are removed by key. Other rows
    ''' are inserted, or, when bInsertOnly is False, updated if a row with the same key already
    ''' exists. A failing row adds its message to sErrors and the loop moves on, and the result is
    ''' False if any setup step or any row failed.
    ''' </summary>
    Public Function UpdateDataTable(ByVal dt As Datatable, ByVal s As WinPumperPal_DataAccessPkg.SqlDBCE, ByVal sTableName As String, ByRef sErrors As String, Optional ByVal bInsertOnly As Boolean = True) As Boolean


        Dim dtModel As New DataTable
        Dim drModel As DataRow = Nothing
        Dim sPrimaryKeys() As String
        Dim sSelect As String = ""
        sErrors = ""
        Dim sSql As String = ""
        Dim daTableAdapter As SqlCeDataAdapter
        Dim sMsg As String
        Dim iRecsAffected As Integer
        Dim bErrors As Boolean
        Dim bIsAddingRecord As Boolean
        Dim bIsDeletingRecord As Boolean
        Dim bColumnsMatch As Boolean
        Try


            ' FillSchema fills dtModel with the destination's columns and key information but no
            ' data. That is what the column comparison and primary-key lookup below work from.
            daTableAdapter = s.GetDa(sTableName)
            daTableAdapter.FillSchema(dtModel, SchemaType.Mapped)

            bColumnsMatch = Util.DatatableCompareColumns(dt, dtModel, sErrors, True)

            ' The Util comparison writes its details into sErrors, and the general heading is put
            ' in front of them.
            If Not bColumnsMatch Then
                sMsg = "Error : Columns in the Source are not present in the Destination" & vbCrLf
                sErrors = sMsg & sErrors
                Return False
            End If

            sPrimaryKeys = Util.GetPrimaryKeysDt(dtModel)
            ' Without keys, neither builder can form a WHERE clause, so the method stops before
            ' touching any row.
            If sPrimaryKeys.Length = 0 Then
                sMsg = "Error : Can not update if no primary keys exist in table" & vbCrLf
                sErrors = sMsg & sErrors
                Return False
            End If

        Catch ex As Exception

            sErrors = "Error Creating TableAdapter : " & vbCrLf & ex.Message

            Return False
        End Try

        ' sSelect receives the key criteria from the builders by reference, so each error message
        ' names the row that failed.
        For Each dr As DataRow In dt.Rows

            bIsDeletingRecord = False
            bIsAddingRecord = False
            Try

                ' A Deleted row has only original values. This is why it goes through
                ' BuildDeleteFromDataRow, which reads DataRowVersion.Original, instead of being
                ' copied like the other rows.
                If dr.RowState = DataRowState.Deleted Then
                    bIsDeletingRecord = True
                    sSql = SqlDBCE3.BuildDeleteFromDataRow(dr, sPrimaryKeys, sTableName, sSelect, dt)
                    bColumnsMatch = s.ExecuteNonQuery(sSql, True) <> 0
                Else
                    sSql = SqlDBCE3.BuildSelectFromDataRow(dr, sPrimaryKeys, sTableName, sSelect, dt)
                    ' In insert-only mode no lookup is done. Every non-deleted row becomes a new
                    ' row on the schema-only dtModel.
                    If bInsertOnly Then
                        bIsAddingRecord = True
                        drModel = dtModel.NewRow
                    Else
                        ' dtModel is replaced by the key lookup result, so the adapter's Update
                        ' below works on the existing row, or on the newly added one when the
                        ' lookup finds nothing.
                        dtModel = s.ExecuteDt(sSql)
                        If dtModel.Rows.Count = 0 Then
                            bIsAddingRecord = True
                            drModel = dtModel.NewRow
                        Else
                            bIsAddingRecord = False
                            drModel = dtModel.Rows(0)
                        End If
                    End If
                    ' Values are copied by column name, so the column order of dt and the
                    ' destination may differ.
                    For x As Integer = 0 To dt.Columns.Count - 1
                        drModel(dt.Columns(x).ColumnName) = dr(dt.Columns(x).ColumnName)
                    Next
                    If bIsAddingRecord Then dtModel.Rows.Add(drModel)

                    daTableAdapter.Update(dtModel)

                End If
            Catch ex As Exception
                If bIsDeletingRecord Then
                    sErrors = sErrors & "Error Deleting from '" & sTableName & "' table : " & sSelect & vbCrLf & ex.Message & vbCrLf
                Else
                    ' IIf picks the verb from the flag set before the failure, for example "Error
                    ' Adding from 'T' table : [Id] = 5".
                    sErrors = sErrors & "Error " & IIf(bIsAddingRecord, "Adding", "Updating") & " from '" & sTableName & "' table : " & sSelect & vbCrLf & ex.Message & vbCrLf
                End If
                bErrors = True
            End Try
        Next


        If bErrors Then
            Return False
        Else
            Return True
        End If


    End Function

    ''' <summary>
    ''' Builds "SELECT * FROM [table] WHERE" with an equality test on each key column, joined by
    ''' AND, using dr's current values. The criteria alone are also returned through sCriteria. For
    ''' example, keys Id (Int32, 5) and Code (String, A'B) give "[Id] = 5 AND [Code] = 'A''B'".
    ''' </summary>
    Public Function BuildSelectFromDataRow(ByVal dr As DataRow, ByVal PrimaryKeyColumn() As String, ByVal sTableName As String, ByRef sCriteria As String, ByVal dt As DataTable) As String

        Dim sSelect As String = ""
        sCriteria = ""
        Dim sAnd As String = ""

        For Each c In PrimaryKeyColumn

            Dim dc As DataColumn
            dc = dt.Columns(c)

            ' The branch is chosen by the full .NET type name of the column in dt.
            Select Case dc.DataType.ToString
                Case "System.String"

                    ' Single quotes are doubled so the value stays inside the SQL string literal.
                    sCriteria &= sAnd & "[" & dc.ColumnName & "] = '" & Replace(dr(dc.ColumnName).ToString, "'", "''") & "'"
                Case "System.DateTime"
                    'or the Date is ok
                    sCriteria &= sAnd & "[" & dc.ColumnName & "] = '" & CDate(dr(dc.ColumnName)).ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "'"
                Case "System.Single", "System.Int16", "System.Int32", "System.Int64", "System.Double", "System.Decimal"
                    'or you can be a number, and just so you know, the value doesn't need to be in quotes 
                    sCriteria &= sAnd & "[" & dc.ColumnName & "] = " & Convert.ToString(dr(dc.ColumnName), System.Globalization.CultureInfo.InvariantCulture)
                Case "System.Boolean"
                    'or a bit, which takes 1 or 0
                    sCriteria &= sAnd & "[" & dc.ColumnName & "] = " & IIf(dr(dc.ColumnName), 1, 0)
                Case Else
                    'any other key (a Guid, say) is quoted like text
                    sCriteria &= sAnd & "[" & dc.ColumnName & "] = '" & Replace(dr(dc.ColumnName).ToString, "'", "''") & "'"
            End Select

            ' sAnd is empty for the first key and " AND " for every later one, so no leading AND
            ' appears.
            sAnd = " AND "

        Next c

        sSelect = "SELECT * FROM [" & sTableName & "] WHERE " & sCriteria

        Return sSelect

    End Function
    ''' <summary>
    ''' Mirrors BuildSelectFromDataRow, but reads the Original row version. That version is the only
    ''' one a Deleted row still holds, and it also matches the key the database stored even if the
    ''' key was edited before deletion.
    ''' </summary>
    Public Function BuildDeleteFromDataRow(ByVal dr As DataRow, ByVal PrimaryKeyColumn() As String, ByVal sTableName As String, ByRef sCriteria As String, ByVal dt As DataTable) As String

        Dim sSelect As String = ""
        sCriteria = ""
        Dim sAnd As String = ""

        For Each c In PrimaryKeyColumn

            Dim dc As DataColumn
            dc = dt.Columns(c)

            Select Case dc.DataType.ToString
                Case "System.String"

                    sCriteria &= sAnd & "[" & dc.ColumnName & "] = '" & Replace(dr(dc.ColumnName, DataRowVersion.Original).ToString, "'", "''") & "'"
                Case "System.DateTime"
                    'or the Date is ok
                    sCriteria &= sAnd & "[" & dc.ColumnName & "] = '" & CDate(dr(dc.ColumnName, DataRowVersion.Original)).ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "'"
                Case "System.Single", "System.Int16", "System.Int32", "System.Int64", "System.Double", "System.Decimal"
                    'or you can be a number, and just so you know, the value doesn't need to be in quotes 
                    sCriteria &= sAnd & "[" & dc.ColumnName & "] = " & Convert.ToString(dr(dc.ColumnName, DataRowVersion.Original), System.Globalization.CultureInfo.InvariantCulture)
                Case "System.Boolean"
                    'or a bit, which takes 1 or 0
                    sCriteria &= sAnd & "[" & dc.ColumnName & "] = " & IIf(dr(dc.ColumnName, DataRowVersion.Original), 1, 0)
                Case Else
                    'any other key (a Guid, say) is quoted like text
                    sCriteria &= sAnd & "[" & dc.ColumnName & "] = '" & Replace(dr(dc.ColumnName, DataRowVersion.Original).ToString, "'", "''") & "'"
            End Select

            sAnd = " AND "

        Next c

        ' The criteria alone also go back through sCriteria, which UpdateDataTable uses in its
        ' delete error message.
        sSelect = "DELETE FROM [" & sTableName & "] WHERE " & sCriteria

        Return sSelect

    End Function


End Module
