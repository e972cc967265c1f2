Imports System
Imports System.Data
Imports System.IO
Imports System.Data.SqlServerCe

Public Class SqlDBCE


#Region "Declarations"


    Private sConnString As String
    Private cn As SqlCeConnection
    Private cmd As SqlCeCommand
    Private result As Boolean
    Private sql As String
    Private _ErrorException As SqlCeException
    Private _ErrorOccurred As Boolean
    Private _ErrorTitle As String
    Private _ThrowErrors As Boolean

#End Region

    'expects connection string as argument
    Public Sub New(ByVal ConnectionString As String)
        ' ThrowErrors defaults to True. Set it to False to record SqlCe errors in ErrorException
        ' instead of raising them.
        _ThrowErrors = True
        sConnString = ConnectionString
        _ThrowErrors = True
    End Sub

#Region "Public Functions"

    Public Function OpenConnection() As Boolean
        ClearErrors()
        ' The connection is created once and reused. A connection that is already open is left as
        ' it is.
        If IsNothing(cn) Then cn = New SqlCeConnection(sConnString)
        If cn.State = ConnectionState.Closed Then
            Try
                cn.Open()
            Catch ex As SqlCeException
                ' With ThrowErrors on, the exception is rethrown before it is recorded, so
                ' ErrorException stays Nothing.
                If _ThrowErrors Then Throw ex
                _ErrorException = ex
                cn.Close()
            End Try
        End If
        If cn.State = ConnectionState.Open Then
            Return True
        Else
            ' A failed connection is dropped so that the next call builds a new one.
            cn = Nothing
            Return False
        End If
    End Function
    'close a previously opened connection

    Public Function CloseConnection() As Boolean
        ' The error of a statement run before this close is kept for the caller to see. A close
        ' that fails records its own error instead.
        Dim StatementError As SqlCeException = _ErrorException
        ClearErrors()
        _ErrorException = StatementError
        If IsNothing(cn) Then
            Return True
        Else
            Try
                If cn.State = ConnectionState.Open Then
                    cn.Close()

                End If
            Catch ex As SqlCeException
                If _ThrowErrors Then Throw ex
                _ErrorException = ex
            End Try

            If cn.State = ConnectionState.Closed Then
                Return True
            Else
                Return False
            End If
        End If
    End Function

    'connect to database and retrieve results from supplied query, named according to supplied name
    Function Execute(ByVal SqlQuery As String, ByVal TableName As String) As DataSet
        ClearErrors()
        Dim da As SqlCeDataAdapter
        Dim ds As DataSet
        Dim DsReturn As DataSet = Nothing

        Try
            result = OpenConnection()
            If result = False Then Return Nothing 'If database doesn't open then stop here

            ' Each call replaces the shared command field, so one instance must not run two
            ' queries at once.
            cmd = New SqlCeCommand
            cmd.CommandText = SqlQuery
            cmd.Connection = cn
            ds = New DataSet
            da = New SqlCeDataAdapter(cmd)
            ' The result table is named TableName in the DataSet. The connection stays open after
            ' this call.
            da.Fill(ds, TableName)
            da.Dispose()
            DsReturn = ds
        Catch ex As SqlCeException
            _ErrorException = ex
            If _ThrowErrors Then Throw ex
        End Try
        Return DsReturn
    End Function

    'connect to database and retrieve results from supplied query
    Function Execute(ByVal SqlQuery As String) As DataSet
        ClearErrors()
        Dim da As SqlCeDataAdapter
        Dim ds As DataSet
        Dim DsReturn As DataSet = Nothing

        Try
            result = OpenConnection()
            If result = False Then Return Nothing 'If database doesn't open then stop here

            cmd = New SqlCeCommand
            cmd.CommandText = SqlQuery
            cmd.Connection = cn
            ds = New DataSet
            da = New SqlCeDataAdapter(cmd)
            da.Fill(ds)
            da.Dispose()
            DsReturn = ds
        Catch ex As SqlCeException
            _ErrorException = ex
            If _ThrowErrors Then Throw ex
        End Try
        Return DsReturn
    End Function

    'execute supplied sql query and return the results as one table
    Function Execute3(ByVal SQL As String) As DataTable
        ClearErrors()
        Dim da As SqlCeDataAdapter
        Dim dt As DataTable
        Dim DtReturn As DataTable = Nothing

        Try
            result = OpenConnection()
            If result = False Then Return Nothing 'If database doesn't open then stop here

            cmd = New SqlCeCommand
            cmd.CommandText = SQL
            cmd.Connection = cn
            dt = New DataTable()
            da = New SqlCeDataAdapter(cmd)
            ' The adapter is not disposed here, unlike in Execute.
            da.Fill(dt)
            DtReturn = dt
        Catch ex As SqlCeException
            _ErrorException = ex
            If _ThrowErrors Then Throw ex
        End Try
        Return DtReturn
    End Function

    'execute supplied query and return number of records affected
    Function ExecuteNonQuery(ByVal SqlQuery As String) As Integer
        ClearErrors()
        Dim RecordsAffected As Integer = 0

        Try
            Dim ra As Integer
            result = OpenConnection()
            ' Return Nothing yields 0 for an Integer, so a failed open looks the same as no rows
            ' affected.
            If result = False Then Return Nothing 'If database doesn't open then stop here

            cmd = New SqlCeCommand
            cmd.CommandText = SqlQuery
            cmd.Connection = cn
            ra = cmd.ExecuteNonQuery
            RecordsAffected = ra

        Catch ex As SqlCeException
            _ErrorException = ex
            If _ThrowErrors Then Throw ex
        Finally
            ' Unlike Execute, Execute3 and ExecuteScalar, this method closes the connection after
            ' every statement.
            CloseConnection()
        End Try

        Return RecordsAffected
    End Function

    'execute supplied sql query and return the results as one table
    Function ExecuteDt(ByVal SQL As String) As DataTable
        Return Execute3(SQL)
    End Function

    'execute supplied sql query with its parameters and return the results as one table
    Function ExecuteDtWithParameters(ByVal SQL As String, ByVal Parameters() As SqlCeParameter) As DataTable
        ClearErrors()
        Dim da As SqlCeDataAdapter
        Dim dt As DataTable
        Dim DtReturn As DataTable = Nothing

        Try
            result = OpenConnection()
            If result = False Then Return Nothing 'If database doesn't open then stop here

            cmd = New SqlCeCommand
            cmd.CommandText = SQL
            cmd.Connection = cn
            For Each p As SqlCeParameter In Parameters
                cmd.Parameters.Add(p)
            Next
            dt = New DataTable()
            da = New SqlCeDataAdapter(cmd)
            da.Fill(dt)
            DtReturn = dt
        Catch ex As SqlCeException
            _ErrorException = ex
            If _ThrowErrors Then Throw ex
        End Try
        Return DtReturn
    End Function

    'execute supplied query and return number of records affected
    'KeepConnectionOpen leaves the connection open for the caller's next statements
    Function ExecuteNonQuery(ByVal SqlQuery As String, ByVal KeepConnectionOpen As Boolean) As Integer
        Return ExecuteNonQueryWithParameters(SqlQuery, New SqlCeParameter() {}, KeepConnectionOpen)
    End Function

    'execute supplied query with its parameters and return number of records affected
    Function ExecuteNonQueryWithParameters(ByVal SqlQuery As String, ByVal Parameters() As SqlCeParameter, ByVal KeepConnectionOpen As Boolean) As Integer
        ClearErrors()
        Dim RecordsAffected As Integer = 0

        Try
            result = OpenConnection()
            If result = False Then Return 0 'If database doesn't open then stop here

            cmd = New SqlCeCommand
            cmd.CommandText = SqlQuery
            cmd.Connection = cn
            For Each p As SqlCeParameter In Parameters
                cmd.Parameters.Add(p)
            Next
            RecordsAffected = cmd.ExecuteNonQuery

        Catch ex As SqlCeException
            _ErrorException = ex
            If _ThrowErrors Then Throw ex
        Finally
            If Not KeepConnectionOpen Then CloseConnection()
        End Try

        Return RecordsAffected
    End Function

    'execute supplied query and return one value (field value)
    Function ExecuteScalar(ByVal SqlQuery As String) As Object
        ClearErrors()
        Dim ReturnValue As Object = Nothing

        Try

            result = OpenConnection()
            If result = False Then Return Nothing 'If database doesn't open then stop here

            cmd = New SqlCeCommand
            cmd.CommandText = SqlQuery
            cmd.Connection = cn
            ReturnValue = cmd.ExecuteScalar
        Catch ex As SqlCeException
            _ErrorException = ex
            If _ThrowErrors Then Throw ex
        End Try
        Return ReturnValue
    End Function


    ''' <summary>
    ''' Compact works on the file through its own engine, not on this instance's connection. Only
    ''' SqlCeException is caught here; any other exception reaches the caller.
    ''' </summary>
    Public Function CompactDatabase(ByVal DatabaseFileSpec As String, ByRef LogMsg As String) As Boolean
        Dim sConnString As String = ""
        Try
            sConnString = "Data Source=" & DatabaseFileSpec
            Dim engine As New SqlCeEngine(sConnString)
            engine.Compact("")
            engine.Dispose()

            LogMsg = "Database '" & DatabaseFileSpec & "' successfully compacted and repaired"

            Return True

        Catch ex As SqlCeException
            LogMsg = FormatSqlCEException("Compact and Repair of '" & DatabaseFileSpec & "' failed", ex)
            Return False

        Finally
            ' This closes the instance's own connection, which may still be open from an earlier
            ' query, because compacting needs the file closed.
            CloseConnection()


        End Try

    End Function


    Public Function CreateDatabase(ByVal DatabaseFileSpec As String, ByRef LogMsg As String) As Boolean

        'deletes any existing file and creates a new database file
        'function adds the "Data Source=" part of the connstring
        Dim sConnString As String = ""
        Try

            ' Any existing file at this path is deleted first, so its data is lost even if the
            ' create then fails.
            If File.Exists(DatabaseFileSpec) Then File.Delete(DatabaseFileSpec)

            sConnString = "Data Source=" & DatabaseFileSpec
            Dim engine As New SqlCeEngine(sConnString)
            engine.CreateDatabase()
            engine.Dispose()

            LogMsg = "Database '" & DatabaseFileSpec & "' successfully created"

            Return True

        Catch ex As SqlCeException
            LogMsg = FormatSqlCEException("Create of '" & DatabaseFileSpec & "' failed", ex)
            Return False

        Catch ex As Exception
            LogMsg = vbCrLf & vbCrLf & " Title       : " & "Create of '" & DatabaseFileSpec & "' failed" & vbCrLf & vbCrLf
            LogMsg &= " Message     : " & ex.Message & vbCrLf & vbCrLf
            Return False

        End Try


    End Function

    Public Function RunScript(ByVal SQLScript As String, ByVal Delimiter As String, ByRef LogMsg As String) As Boolean
        'splits SQLScript into separate SQL statements
        'used to split sql createupdate script into separate sql insert/update etc statements
        'which are then run against current database

        Dim ret As Boolean
        Dim delimarray() As String
        Dim inputparam As String
        Dim SqlArray As String() = Nothing
        Dim cnt As Integer = 0

        ReDim delimarray(0)
        delimarray(0) = Delimiter
        LogMsg = ""

        ' splits script into separate sql statements
        SqlArray = SQLScript.Split(delimarray, StringSplitOptions.None)

        ' executes each sql statement
        For Each inputparam In SqlArray
            cnt += 1
            Try
                ' A failure only reaches this Catch while ThrowErrors is True. Otherwise
                ' ExecuteNonQuery records it and the loop carries on.
                ret = ExecuteNonQuery(inputparam)

            Catch ex As SqlCeException
                LogMsg &= "Sql statement #" & cnt.ToString.Trim & " failed to execute" & vbCrLf
                LogMsg &= FormatSqlCEException("An error occurred executing sql:" & vbCrLf & inputparam, ex)
                ' Statements that ran before the failing one are not undone. cnt gives the 1-based
                ' number of the failing statement.
                Return False
            End Try
        Next

        Return True

    End Function

    Public Function FormatSqlCEException(ByVal Title As String, ByVal sqlex As SqlCeException) As String
        Dim i As Integer
        Dim RetVal As String = ""
        Dim Location As String = ""

        'find line no causing crash in stacktrace
        Dim Lines As String() = sqlex.StackTrace.Split(vbCrLf)
        For i = 0 To Lines.Length - 1
            ' Only stack frames that contain "line", the ones with source line numbers, are kept.
            ' Every other frame adds a blank line, which the Trim below removes.
            Location &= IIf(InStr(Lines(i), "line") > 0, Lines(i), "") & vbCrLf
        Next

        RetVal &= vbCrLf & vbCrLf
        RetVal &= " Title       : " & Title & vbCrLf & vbCrLf
        RetVal &= " Message     : " & sqlex.Message & vbCrLf & vbCrLf
        RetVal &= " Native Error: " & sqlex.NativeError & vbCrLf & vbCrLf
        RetVal &= " Source      : " & sqlex.Source & vbCrLf & vbCrLf
        If Len(Location) > 0 Then
            RetVal &= " Location    : " & vbCrLf & Location.Trim
        End If

        Return RetVal

    End Function


#Region "Table Queries"


    'returns list of tables in current database
    'columns returned include "TABLE_NAME"
    Function GetTables() As DataTable
        Dim dt As DataTable = Nothing
        Try
            ' This opens before Execute3, which reuses the open connection. The Finally closes it
            ' again.
            result = OpenConnection()
            If result = False Then Return Nothing 'If database doesn't open then stop here
            Dim dtTables As New DataTable
            dtTables = Execute3("SELECT * FROM INFORMATION_SCHEMA.TABLES")
            dt = dtTables
        Catch ex As SqlCeException
            _ErrorException = ex
            If _ThrowErrors Then Throw ex
        Finally
            CloseConnection()
        End Try
        Return dt
    End Function

    'returns list of columns in specified table
    'columns returned include:
    'COLUMN_NAME, COLUMN_DEFAULT, IS_NULLABLE, DATA_TYPE, CHARACTER_MAXIMUM_LENGTH
    Function GetColumns(ByVal TableName As String) As DataTable
        Dim dt As DataTable = Nothing
        Try
            result = OpenConnection()
            If result = False Then Return Nothing 'If database doesn't open then stop here
            Dim dtColumns As New DataTable
            ' Single quotes are doubled, so O'Brien is sent as 'O''Brien'.
            dtColumns = Execute3("SELECT * FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME='" & Replace(TableName, "'", "''") & "'")
            dt = dtColumns
        Catch ex As SqlCeException
            _ErrorException = ex
            If _ThrowErrors Then Throw ex
        Finally
            CloseConnection()
        End Try
        Return dt
    End Function
    'true when the current database holds a table of that name
    Function TableExists(ByVal TableName As String) As Boolean
        ClearErrors()
        Dim bExists As Boolean = False

        Try
            result = OpenConnection()
            If result = False Then Return False 'If database doesn't open then stop here

            cmd = New SqlCeCommand
            cmd.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME = @TableName"
            cmd.Connection = cn
            cmd.Parameters.Add(New SqlCeParameter("@TableName", TableName))
            bExists = CInt(cmd.ExecuteScalar) > 0
        Catch ex As SqlCeException
            _ErrorException = ex
            If _ThrowErrors Then Throw ex
        End Try
        Return bExists
    End Function

    'returns an adapter on all rows of the table, with the insert, update and delete commands
    'built from its primary key
    Function GetDa(ByVal TableName As String) As SqlCeDataAdapter
        ClearErrors()
        Dim da As SqlCeDataAdapter = Nothing

        Try
            result = OpenConnection()
            If result = False Then Return Nothing 'If database doesn't open then stop here

            cmd = New SqlCeCommand
            cmd.CommandText = "SELECT * FROM [" & TableName & "]"
            cmd.Connection = cn
            da = New SqlCeDataAdapter(cmd)
            Dim cb As New SqlCeCommandBuilder(da)
            da.InsertCommand = cb.GetInsertCommand
            da.UpdateCommand = cb.GetUpdateCommand
            da.DeleteCommand = cb.GetDeleteCommand
        Catch ex As SqlCeException
            _ErrorException = ex
            If _ThrowErrors Then Throw ex
        End Try
        Return da
    End Function

    Function GetPrimaryKeys(ByVal TableName As String) As DataTable
        Dim dt As DataTable = Nothing
        Try
            result = OpenConnection()
            If result = False Then Return Nothing 'If database doesn't open then stop here
            Dim dtKeys As New DataTable
            ' This returns one row per column that is part of the table's primary key. The table
            ' is empty if there is no such key.
            dtKeys = Execute3("SELECT COLUMN_NAME FROM INFORMATION_SCHEMA.INDEXES WHERE TABLE_NAME='" & Replace(TableName, "'", "''") & "' AND PRIMARY_KEY=1")
            dt = dtKeys
        Catch ex As SqlCeException
            _ErrorException = ex
            If _ThrowErrors Then Throw ex
        Finally
            CloseConnection()
        End Try
        Return dt
    End Function


#End Region

#End Region

#Region "Error Handling"

    Public Sub ClearErrors()
        _ErrorException = Nothing
        _ErrorOccurred = False
        _ErrorTitle = ""
    End Sub


#Region "Error Message Displayers"

    Public Sub ErrorMessage2()

    End Sub


    Public Sub ErrorMessage3()


    End Sub

    Public Sub ErrorMessage()

    End Sub


    Public Sub ErrorMessage(ByVal ErrorTitle As String)

    End Sub

#End Region

#End Region

#Region "Public Properties"

    Public ReadOnly Property ErrorException() As SqlCeException
        Get
            Return _ErrorException
        End Get
    End Property

    Public ReadOnly Property ErrorTitle() As String
        Get
            Return _ErrorTitle
        End Get
    End Property

    Public ReadOnly Property ErrorOccurred() As Boolean
        Get
            ' ErrorOccurred depends only on the recorded exception, not on _ErrorOccurred.
            If IsNothing(_ErrorException) Then
                Return False
            Else
                Return True
            End If
        End Get
    End Property

    ''' <summary>
    ''' When this is False, failures show up as Nothing or 0 return values, and the exception is
    ''' held in ErrorException.
    ''' </summary>
    Public Property ThrowErrors() As Boolean
        Get
            Return _ThrowErrors
        End Get
        Set(ByVal Value As Boolean)
            _ThrowErrors = Value
        End Set
    End Property

#End Region


End Class
