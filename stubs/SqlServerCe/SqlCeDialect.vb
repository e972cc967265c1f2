' Part of the SQL Server Compact stand-in (System.Data.SqlServerCe): puts SQL Server Compact's dialect into
' SQLite's, and values into the form a route database stores them in:
'   dates      TEXT 'yyyy-MM-dd HH:mm:ss' (DateTime parameters, and quoted 'M/d/yyyy[ h:mm[:ss] [AM|PM]]' or
'              'yyyy-MM-dd' literals in SQL text), read back as Date for datetime columns;
'   booleans   INTEGER 0/1, read back as Boolean for bit columns;
'              (so is an expression without declared type whose first value is a stored date, e.g. Max([Date]));
'   real       REAL, read back as Single; float as Double; int as Integer (so is an integer expression without
'              declared type, e.g. COUNT(*));
'   text       columns made by CREATE/ALTER TABLE compare without regard to case (COLLATE NOCASE).
' Translated: TOP (n) / TOP n (to LIMIT n), LEN (length), one-argument isnull(x) ((x) IS NULL), + beside a
' string literal (||), INFORMATION_SCHEMA.TABLES/COLUMNS/INDEXES (views over sqlite_master).

Namespace System.Data.SqlServerCe

    Friend Module SqlCeDialect

        ''' <summary>
        ''' A date written through DateText keeps whole seconds only: 12:00:00.750 reads back as
        ''' 12:00:00, where SQL Server Compact's datetime keeps milliseconds (rounded to about 3
        ''' ms).
        ''' </summary>
        Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        Private ReadOnly s_arrLiteralDateFormats() As String = {
            "M/d/yyyy", "M/d/yyyy H:mm", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm tt", "M/d/yyyy h:mm:ss tt",
            "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-ddTHH:mm:ss"}

        Private ReadOnly s_arrStoredDateFormats() As String = {
            DateFormat, "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF",
            "yyyy-MM-dd HH:mm"}

        ' A literal ('...'), bracketed name ([...]) or quoted name ("...") of SQL text.
        Private ReadOnly s_rxQuoted As New Regex("'(?:[^']|'')*'|\[[^\]]*\]|""[^""]*""")
        ' The placeholder that stands for one of them while the rest is translated; S for a string literal.
        Private ReadOnly s_rxPlaceholder As New Regex(ChrW(1) & "([SN])(\d+)" & ChrW(2))
        Private ReadOnly s_rxTop As New Regex("\bSELECT(\s+DISTINCT)?\s+TOP\s*(?:\(\s*(\d+)\s*\)|(\d+))\s*",
                                              RegexOptions.IgnoreCase)
        ''' <summary>
        ''' SQLite's length counts trailing spaces, which SQL Server Compact's LEN leaves out:
        ''' LEN('ab  ') is 2 there, but length('ab  ') is 4 here.
        ''' </summary>
        Private ReadOnly s_rxLen As New Regex("\bLEN\s*\(", RegexOptions.IgnoreCase)
        Private ReadOnly s_rxIsNull As New Regex("\bISNULL\s*\(([^(),]*)\)", RegexOptions.IgnoreCase)
        ''' <summary>
        ''' Only a + with a string literal on one side becomes ||; a + between two text columns or
        ''' parameters stays +, which SQLite takes as numeric addition, where SQL Server Compact
        ''' joins the strings.
        ''' </summary>
        Private ReadOnly s_rxPlusAfterString As New Regex("(" & ChrW(1) & "S\d+" & ChrW(2) & ")\s*\+")
        Private ReadOnly s_rxPlusBeforeString As New Regex("\+(\s*" & ChrW(1) & "S\d+" & ChrW(2) & ")")
        Private ReadOnly s_rxSchema As New Regex("\bINFORMATION_SCHEMA\s*\.\s*(TABLES|COLUMNS|INDEXES)\b",
                                                 RegexOptions.IgnoreCase)
        Private ReadOnly s_rxTableDdl As New Regex("^\s*(CREATE|ALTER)\s+TABLE\b", RegexOptions.IgnoreCase)
        ''' <summary>
        ''' SQLite's NOCASE folds only the ASCII letters A to Z, so É and é still compare as
        ''' different, where SQL Server Compact's default case-insensitive collation treats them as
        ''' equal.
        ''' </summary>
        Private ReadOnly s_rxTextType As New Regex("\b(N?VARCHAR|N?CHAR|N?TEXT)\b(\s*\(\s*(?:\d+|MAX)\s*\))?(?!\s*COLLATE)",
                                                   RegexOptions.IgnoreCase)

        Private Const TablesView As String =
            "(SELECT NULL AS TABLE_CATALOG, NULL AS TABLE_SCHEMA, m.name COLLATE NOCASE AS TABLE_NAME, " &
            "'TABLE' AS TABLE_TYPE FROM sqlite_master AS m WHERE m.type = 'table' AND m.name NOT LIKE 'sqlite%')"

        Private Const ColumnsView As String =
            "(SELECT m.name COLLATE NOCASE AS TABLE_NAME, c.name COLLATE NOCASE AS COLUMN_NAME, " &
            "c.cid + 1 AS ORDINAL_POSITION, c.dflt_value AS COLUMN_DEFAULT, " &
            "CASE c.""notnull"" WHEN 0 THEN 'YES' ELSE 'NO' END AS IS_NULLABLE, " &
            "lower(trim(CASE WHEN instr(c.type, '(') > 0 THEN substr(c.type, 1, instr(c.type, '(') - 1) ELSE c.type END)) AS DATA_TYPE, " &
            "CASE WHEN lower(c.type) LIKE '%char%(%' THEN CAST(substr(c.type, instr(c.type, '(') + 1) AS INTEGER) END AS CHARACTER_MAXIMUM_LENGTH " &
            "FROM sqlite_master AS m JOIN pragma_table_info(m.name) AS c WHERE m.type = 'table' AND m.name NOT LIKE 'sqlite%')"

        ' The primary-key columns of each table (the only index columns the program asks for).
        Private Const IndexesView As String =
            "(SELECT m.name COLLATE NOCASE AS TABLE_NAME, c.name COLLATE NOCASE AS COLUMN_NAME, " &
            "1 AS PRIMARY_KEY, c.pk AS ORDINAL_POSITION " &
            "FROM sqlite_master AS m JOIN pragma_table_info(m.name) AS c WHERE m.type = 'table' AND c.pk > 0)"

        ' SQL Server Compact's SQL as SQLite runs it.
        Friend Function Translate(sql As String) As String
            Dim lstQuoted As New List(Of String)
            Dim strCode As String = s_rxQuoted.Replace(sql,
                Function(m As Match)
                    lstQuoted.Add(prvDateLiteral(m.Value))
                    Return ChrW(1) & If(m.Value.StartsWith("'"), "S", "N") & (lstQuoted.Count - 1).ToString() & ChrW(2)
                End Function)

            strCode = s_rxIsNull.Replace(strCode, "(($1) IS NULL)")
            strCode = s_rxLen.Replace(strCode, "length(")
            strCode = s_rxPlusAfterString.Replace(strCode, "$1 ||")
            strCode = s_rxPlusBeforeString.Replace(strCode, "||$1")
            strCode = prvTopToLimit(strCode)
            If s_rxTableDdl.IsMatch(strCode) Then strCode = s_rxTextType.Replace(strCode, "$0 COLLATE NOCASE")
            strCode = s_rxSchema.Replace(strCode,
                Function(m As Match)
                    Select Case m.Groups(1).Value.ToUpperInvariant()
                        Case "TABLES" : Return TablesView
                        Case "COLUMNS" : Return ColumnsView
                        Case Else : Return IndexesView
                    End Select
                End Function)

            Return s_rxPlaceholder.Replace(strCode, Function(m As Match) lstQuoted(CInt(m.Groups(2).Value)))
        End Function

        ' Moves each SELECT TOP (n) to a LIMIT n at the end of its own query.
        Private Function prvTopToLimit(sql As String) As String
            Dim m As Match = s_rxTop.Match(sql)
            While m.Success
                Dim strCount As String = If(m.Groups(2).Success, m.Groups(2).Value, m.Groups(3).Value)
                Dim strHead As String = "SELECT" & m.Groups(1).Value & " "
                Dim strRest As String = sql.Substring(m.Index + m.Length)
                Dim intDepth As Integer = 0
                Dim intEnd As Integer = strRest.Length
                For i As Integer = 0 To strRest.Length - 1
                    If strRest(i) = "("c Then
                        intDepth += 1
                    ElseIf strRest(i) = ")"c Then
                        intDepth -= 1
                        If intDepth < 0 Then
                            intEnd = i
                            Exit For
                        End If
                    End If
                Next
                Dim strQuery As String = strRest.Substring(0, intEnd).TrimEnd()
                Dim blnSemicolon As Boolean = intEnd = strRest.Length AndAlso strQuery.EndsWith(";")
                If blnSemicolon Then strQuery = strQuery.Substring(0, strQuery.Length - 1).TrimEnd()
                sql = sql.Substring(0, m.Index) & strHead & strQuery & " LIMIT " & strCount &
                      If(blnSemicolon, ";", "") & strRest.Substring(intEnd)
                m = s_rxTop.Match(sql, m.Index + strHead.Length)
            End While
            Return sql
        End Function

        ' A quoted date of SQL text in the stored form; any other quoted text as it is.
        Private Function prvDateLiteral(quoted As String) As String
            ' Every string literal that parses in one of the listed forms is rewritten, whatever
            ' it is compared with or stored into: '1/2/2020' put into an nvarchar column is kept
            ' as 2020-01-02 00:00:00, where SQL Server Compact would keep the text as written.
            If Not quoted.StartsWith("'") OrElse quoted.Length < 10 OrElse quoted.Length > 26 Then Return quoted
            Dim dtm As Date
            If Date.TryParseExact(quoted.Substring(1, quoted.Length - 2).Trim(), s_arrLiteralDateFormats,
                                  CultureInfo.InvariantCulture, DateTimeStyles.None, dtm) Then
                Return "'" & DateText(dtm) & "'"
            End If
            Return quoted
        End Function

        ' Whether a value read from SQLite is a date in its stored form.
        Friend Function IsStoredDate(value As Object) As Boolean
            Dim dtm As Date
            Return TypeOf value Is String AndAlso
                   Date.TryParseExact(CStr(value), DateFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, dtm)
        End Function

        Friend Function DateText(value As Date) As String
            Return value.ToString(DateFormat, CultureInfo.InvariantCulture)
        End Function

        ' A parameter's value as SQLite is to store it.
        Friend Function ToStored(value As Object, dbType As SqlDbType) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            Select Case dbType
                Case SqlDbType.DateTime, SqlDbType.SmallDateTime, SqlDbType.Date, SqlDbType.DateTime2
                    Return DateText(CDate(value))
                Case SqlDbType.Bit
                    Return If(CBool(value), 1L, 0L)
                Case SqlDbType.Real, SqlDbType.Float, SqlDbType.Decimal, SqlDbType.Money, SqlDbType.SmallMoney
                    ' Decimal and money values are stored as Double, so one with more than about
                    ' 15 significant digits, such as 1234567890.123456789, loses its last digits,
                    ' where SQL Server Compact keeps numeric and money exactly.
                    Return CDbl(value)
                Case SqlDbType.Int, SqlDbType.SmallInt, SqlDbType.TinyInt, SqlDbType.BigInt
                    Return CLng(value)
                Case SqlDbType.NVarChar, SqlDbType.NChar, SqlDbType.NText, SqlDbType.VarChar, SqlDbType.Char, SqlDbType.Text
                    Return CStr(value)
                Case SqlDbType.UniqueIdentifier
                    Return value.ToString()
                Case Else
                    Return value
            End Select
        End Function

        ' A value read from SQLite as the .NET type of its column's declared type.
        Friend Function FromStored(value As Object, type As Type) As Object
            If type Is Nothing OrElse value Is Nothing OrElse TypeOf value Is DBNull OrElse type.IsInstanceOfType(value) Then
                Return value
            End If
            Try
                If type Is GetType(Date) AndAlso TypeOf value Is String Then
                    Dim dtm As Date
                    If Date.TryParseExact(CStr(value), s_arrStoredDateFormats, CultureInfo.InvariantCulture,
                                          DateTimeStyles.None, dtm) Then Return dtm
                    Return Date.Parse(CStr(value), CultureInfo.InvariantCulture)
                End If
                If type Is GetType(Boolean) AndAlso TypeOf value Is String Then
                    Dim dbl As Double
                    If Double.TryParse(CStr(value), NumberStyles.Float, CultureInfo.InvariantCulture, dbl) Then Return dbl <> 0
                    Return Boolean.Parse(CStr(value))
                End If
                If type Is GetType(Guid) Then Return New Guid(value.ToString())
                Return Convert.ChangeType(value, type, CultureInfo.InvariantCulture)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse
                                       TypeOf ex Is OverflowException
                Return value
            End Try
        End Function

        ' The .NET type SQL Server Compact gives a column of this declared type; Nothing for none.
        Friend Function TypeOfDeclared(declaredType As String) As Type
            If String.IsNullOrEmpty(declaredType) Then Return Nothing
            Dim strBase As String = declaredType
            Dim intParen As Integer = strBase.IndexOf("("c)
            If intParen >= 0 Then strBase = strBase.Substring(0, intParen)
            Select Case strBase.Trim().ToLowerInvariant()
                Case "nvarchar", "nchar", "ntext", "varchar", "char", "text"
                    Return GetType(String)
                Case "datetime", "date", "smalldatetime", "datetime2"
                    Return GetType(Date)
                Case "bit", "bool", "boolean"
                    Return GetType(Boolean)
                Case "real"
                    Return GetType(Single)
                Case "float", "double"
                    Return GetType(Double)
                Case "int"
                    Return GetType(Integer)
                Case "smallint"
                    Return GetType(Short)
                Case "tinyint"
                    Return GetType(Byte)
                Case "bigint"
                    Return GetType(Long)
                Case "money", "numeric", "decimal"
                    Return GetType(Decimal)
                Case "uniqueidentifier"
                    Return GetType(Guid)
                Case "image", "varbinary", "binary"
                    Return GetType(Byte())
                Case Else
                    Return Nothing
            End Select
        End Function

        ' The type SQL Server Compact gives a parameter from its value alone.
        Friend Function InferSqlDbType(value As Object) As SqlDbType
            If TypeOf value Is Date Then Return SqlDbType.DateTime
            If TypeOf value Is Boolean Then Return SqlDbType.Bit
            If TypeOf value Is Single Then Return SqlDbType.Real
            If TypeOf value Is Double Then Return SqlDbType.Float
            If TypeOf value Is Decimal Then Return SqlDbType.Decimal
            If TypeOf value Is Integer Then Return SqlDbType.Int
            If TypeOf value Is Short Then Return SqlDbType.SmallInt
            If TypeOf value Is Byte Then Return SqlDbType.TinyInt
            If TypeOf value Is Long Then Return SqlDbType.BigInt
            If TypeOf value Is Guid Then Return SqlDbType.UniqueIdentifier
            If TypeOf value Is Byte() Then Return SqlDbType.VarBinary
            Return SqlDbType.NVarChar
        End Function

        Friend Function ToDbType(value As SqlDbType) As DbType
            Select Case value
                Case SqlDbType.NChar, SqlDbType.Char : Return DbType.StringFixedLength
                Case SqlDbType.DateTime, SqlDbType.SmallDateTime, SqlDbType.Date, SqlDbType.DateTime2 : Return DbType.DateTime
                Case SqlDbType.Bit : Return DbType.Boolean
                Case SqlDbType.Real : Return DbType.Single
                Case SqlDbType.Float : Return DbType.Double
                Case SqlDbType.Int : Return DbType.Int32
                Case SqlDbType.SmallInt : Return DbType.Int16
                Case SqlDbType.TinyInt : Return DbType.Byte
                Case SqlDbType.BigInt : Return DbType.Int64
                Case SqlDbType.Decimal, SqlDbType.Money, SqlDbType.SmallMoney : Return DbType.Decimal
                Case SqlDbType.UniqueIdentifier : Return DbType.Guid
                Case SqlDbType.VarBinary, SqlDbType.Binary, SqlDbType.Image : Return DbType.Binary
                Case Else : Return DbType.String
            End Select
        End Function

        Friend Function ToSqlDbType(value As DbType) As SqlDbType
            Select Case value
                Case DbType.StringFixedLength, DbType.AnsiStringFixedLength : Return SqlDbType.NChar
                Case DbType.DateTime, DbType.Date, DbType.DateTime2, DbType.Time : Return SqlDbType.DateTime
                Case DbType.Boolean : Return SqlDbType.Bit
                Case DbType.Single : Return SqlDbType.Real
                Case DbType.Double : Return SqlDbType.Float
                Case DbType.Int32 : Return SqlDbType.Int
                Case DbType.Int16 : Return SqlDbType.SmallInt
                Case DbType.Byte : Return SqlDbType.TinyInt
                Case DbType.Int64 : Return SqlDbType.BigInt
                Case DbType.Decimal, DbType.Currency : Return SqlDbType.Decimal
                Case DbType.Guid : Return SqlDbType.UniqueIdentifier
                Case DbType.Binary : Return SqlDbType.VarBinary
                Case Else : Return SqlDbType.NVarChar
            End Select
        End Function

        ' A parameter's name without its @ (or : or $) prefix.
        Friend Function ParameterKey(name As String) As String
            Return If(name, "").TrimStart("@"c, ":"c, "$"c)
        End Function

        ' The database file a connection string names, as this machine spells its path.
        Friend Function FilePath(connectionString As String) As String
            Dim objBuilder As New DbConnectionStringBuilder()
            Try
                objBuilder.ConnectionString = If(connectionString, "")
            Catch ex As ArgumentException
                Return ""
            End Try
            Dim objValue As Object = Nothing
            If Not objBuilder.TryGetValue("Data Source", objValue) AndAlso Not objBuilder.TryGetValue("DataSource", objValue) Then
                Return ""
            End If
            Dim strPath As String = CStr(objValue).Trim()
            If strPath.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                Dim strDir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(strDir) Then strDir = AppDomain.CurrentDomain.BaseDirectory
                strPath = Path.Combine(strDir, strPath.Substring("|DataDirectory|".Length).TrimStart("\"c, "/"c))
            End If
            If Path.DirectorySeparatorChar = "/"c AndAlso strPath <> "" Then
                strPath = strPath.Replace("\"c, "/"c)
                ' A drive letter is dropped, so C:\Routes\a.sdf becomes /Routes/a.sdf and paths on
                ' different drives land in one tree; SQL Server Compact opens the path as given.
                If strPath.Length >= 2 AndAlso strPath(1) = ":"c AndAlso Char.IsLetter(strPath(0)) Then strPath = strPath.Substring(2)
                strPath = prvExistingCase(strPath)
            End If
            Return strPath
        End Function

        ' The path with each part that exists on disk under another case spelled as on disk (Windows paths
        ' ignore case; the native SQLite library does not).
        Private Function prvExistingCase(strPath As String) As String
            Dim arrParts() As String = strPath.Split("/"c)
            Dim strDone As String = If(strPath.StartsWith("/"), "/", "")
            For i As Integer = 0 To arrParts.Length - 1
                Dim strPart As String = arrParts(i)
                If strPart = "" Then Continue For
                Dim strDir As String = If(strDone = "", ".", strDone)
                If strPart <> "." AndAlso strPart <> ".." AndAlso Directory.Exists(strDir) Then
                    Dim strFound As String = Nothing
                    For Each strEntry As String In Directory.GetFileSystemEntries(strDir)
                        Dim strName As String = Path.GetFileName(strEntry)
                        If strName = strPart Then
                            strFound = strName
                            Exit For
                        End If
                        If strFound Is Nothing AndAlso String.Equals(strName, strPart, StringComparison.OrdinalIgnoreCase) Then
                            strFound = strName
                        End If
                    Next
                    If strFound IsNot Nothing Then strPart = strFound
                End If
                strDone = If(strDone = "" OrElse strDone.EndsWith("/"), strDone, strDone & "/") & strPart
            Next
            Return strDone
        End Function

    End Module

End Namespace
