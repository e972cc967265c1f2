' Creates a new SQL Server Compact database file and fills it by running a script file that is
' split into statements on a configurable separator. Create rejects an existing file, reads the
' script, creates the empty database with SqlCeEngine, then passes the script and the same
' connection string to prvCreateDatabaseSchema. Database failures come back as a False result plus
' text in ErrorsLog, while the existing-file check and the script read throw.
Imports System.Data.SqlServerCe
Imports System.Text.RegularExpressions

Public Interface ISqlCEDatabaseCreator

    Property CommandSeparator As String
    Property ErrorsLog As String

    Function Create(strCEDatabaseFilePath As String,
                    strSqlScriptsFilePath As String) As Boolean

End Interface

Public Class SqlCEDatabaseCreator
    Implements ISqlCEDatabaseCreator

    ''' <summary>
    ''' Default separator that prvCreateDatabaseSchema turns into a split pattern.
    ''' </summary>
    Private m_strCommandSeparator As String = "go"
    ''' <summary>
    ''' Stays Nothing until a step fails; nothing here clears it, so text from an earlier failed
    ''' call remains after a later success.
    ''' </summary>
    Private m_strErrorsLog As String = Nothing

    Public Sub New()

    End Sub

    Public Property CommandSeparator As String _
        Implements ISqlCEDatabaseCreator.CommandSeparator
        Get
            Return m_strCommandSeparator
        End Get
        Set(value As String)
            m_strCommandSeparator = value
        End Set
    End Property

    Public Property ErrorsLog As String _
        Implements ISqlCEDatabaseCreator.ErrorsLog
        Get
            Return m_strErrorsLog
        End Get
        Set(value As String)
            m_strErrorsLog = value
        End Set
    End Property

    Public Function Create(strCEDatabaseFilePath As String,
                           strSqlScriptsFilePath As String) As Boolean _
                           Implements ISqlCEDatabaseCreator.Create

        Dim blnError As Boolean = False

        ' Checked first so an existing file is never overwritten; this case throws instead of
        ' returning False.
        If System.IO.File.Exists(strCEDatabaseFilePath) Then
            Dim strE As String =
                String.Format("SQL CE database file {0} already exists",
                              strCEDatabaseFilePath)
            Dim ex As Exception = New Exception(strE)
            Throw ex
        End If

        ' Read before the database is created, so a missing script throws before any database file
        ' exists.
        Dim strSchema As String = System.IO.File.ReadAllText(strSqlScriptsFilePath)

        Dim strConn As String = "Data Source=" + strCEDatabaseFilePath
        Dim engine As SqlCeEngine = New SqlCeEngine(strConn)

        ' The engine is disposed after CreateDatabase; on failure only its message is kept and the
        ' schema step is skipped.
        Using engine
            Try
                engine.CreateDatabase()
            Catch x As Exception
                blnError = True
                m_strErrorsLog = x.Message
            End Try
        End Using

        If Not blnError Then
            ' prvCreateDatabaseSchema returns True on error, hence the inversion in the return
            ' below.
            blnError = prvCreateDatabaseSchema(strSchema,
                                               strConn)
        End If

        Return Not blnError

    End Function

    Private Function prvCreateDatabaseSchema(strDatabaseSchema As String,
                                             strConnString As String) As Boolean
        Dim blnError As Boolean = False

        Using conn As New SqlCeConnection(strConnString)

            ' Split matches the separator case-sensitively where it is not part of a longer word, so
            ' the default "go" does not split on "GO"; empty statements are skipped below.
            ' The word checks apply only at a word-character end of the separator, so "GO" & vbCrLf
            ' still splits before the next statement's first word.
            Dim strPattern As String = Regex.Escape(m_strCommandSeparator)
            ' With "go" the pattern becomes "(?<!\w)go(?!\w)", so "category" is not split; a
            ' separator such as ";" gets neither check.
            If Regex.IsMatch(m_strCommandSeparator, "\A\w") Then strPattern = "(?<!\w)" + strPattern
            If Regex.IsMatch(m_strCommandSeparator, "\w\z") Then strPattern += "(?!\w)"
            Dim arrQueries() As String = Regex.Split(strDatabaseSchema, strPattern)

            Using objCmd As SqlCeCommand = New SqlCeCommand()
            objCmd.Connection = conn

            conn.Open()

            Dim objErrorsLog As System.Text.StringBuilder = New System.Text.StringBuilder()

            ' Each piece runs on the same open connection; a failing statement is logged and later
            ' ones still run.
            For Each strLine As String In arrQueries
                Dim strLineCleaned As String = strLine.Trim()
                If Not String.IsNullOrEmpty(strLineCleaned) Then
                    objCmd.CommandText = strLineCleaned
                    Try
                        objCmd.ExecuteNonQuery()
                    Catch x As Exception
                        blnError = True
                        ' Each entry is the statement text, then the error message, each ending in
                        ' CRLF.
                        objErrorsLog.Append(strLineCleaned +
                                            vbCrLf +
                                            x.Message +
                                            vbCrLf)
                    End Try
                End If
            Next

            ' The log is replaced only when at least one statement failed.
            If blnError Then
                m_strErrorsLog = objErrorsLog.ToString()
            End If
            End Using

        End Using

        ' True means failure, the opposite of Create's result.
        Return blnError
    End Function

End Class
