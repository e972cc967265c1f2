#Region " Imports "
Imports System.IO
Imports System.Text
#End Region

#Region " CSVReader "

''' <summary>
''' Lightweight and simple DataTable based CSV reader.
''' <example>
''' Creates a new CSVRader instance and parses a CSV file into
'''  a datatable using the ReadFile() method.
''' <code>
''' Dim csv as New CSVReader( "File.csv" )
''' Dim errMsg as String = ""
''' Dim table as DataTable = csv.ReadFile( "table", errMsg )
''' csv.Dispose()
''' </code>
''' </example>
''' </summary>
Public Class CSVReader : Implements IDisposable

#Region " Private Members "
    ''' <summary>
    ''' Dispose closes the reader, which also closes this stream.
    ''' </summary>
    Dim stream As Stream
    Dim reader As StreamReader

#End Region

#Region " Constructors "
    ''' <summary>
    ''' Creates a new CSVReader from the given stream, 
    ''' using default encoding.
    ''' </summary>
    ''' <param name="s">The stream to parse.</param>
    Public Sub New(ByVal s As Stream)
        Me.New(s, Nothing)
    End Sub

    ''' <summary>
    ''' Creates a new CSVReader from the given stream and
    ''' encoding charset.
    ''' </summary>
    ''' <param name="s">The stream to parse.</param>
    ''' <param name="enc">The encoding to use.</param>
    Public Sub New(ByVal s As Stream, ByVal enc As Encoding)
        Me.stream = s
        ' A non-readable stream is rejected before any reader is built.
        If Not s.CanRead Then
            Throw New CSVReaderException( _
            "Could not read the given CSV stream!")
        End If
        ' With no encoding given, StreamReader uses UTF-8 and detects a byte-order mark if
        ' present.
        If Not enc Is Nothing Then
            Me.reader = New StreamReader(s, enc)
        Else
            Me.reader = New StreamReader(s)
        End If
    End Sub

    ''' <summary>
    ''' Creates a new CSVReader from the file with the given
    ''' filename, using the default encoding.
    ''' </summary>
    ''' <param name="filename">The filename of the file to parse.</param>
    Public Sub New(ByVal filename As String)
        Me.New(filename, Nothing)
    End Sub

    ''' <summary>
    ''' Create a new CSVReader from the file with the given
    ''' filename, using the given encoding.
    ''' </summary>
    ''' <param name="filename">The filename of the file to parse,</param>
    ''' <param name="enc">The encoding to use.</param>
    Public Sub New(ByVal filename As String, ByVal enc As Encoding)
        ' FileMode.Open throws if the file does not exist. The stream opened here is closed by
        ' Dispose.
        Me.New(New FileStream(filename, FileMode.Open, FileAccess.Read), enc)
    End Sub
#End Region

#Region " Parse Methods "
    ''' <summary>
    ''' Parse a CSV file into a DataTable
    ''' </summary>
    ''' <param name="name">The name to give the DataTable created.</param>
    Public Function ReadFile(ByVal name As String, ByRef ErrMsg As String, Optional ByVal RowsToSkip As Integer = 0) As DataTable
        ' Create new DataTable
        Dim table As DataTable = New DataTable(name)
        Dim rowNo As Integer

        ' Get first line of text
        rowNo = 1
        While reader.Peek() <> -1
            ' Read line of text
            Dim line As String = reader.ReadLine()
            ' Do we want to process a row (i.e. row is not blank and we want to skip row)
            If line.Length > 0 And rowNo > RowsToSkip Then
                ParseColumns(line, table, rowNo, ErrMsg)
            End If
            rowNo = rowNo + 1
        End While
        If ErrMsg.Trim.Length > 0 Then
            ErrMsg = "Errors occurred in lines " & ErrMsg
            ErrMsg = TrimLast(ErrMsg)
        End If
        Return table
    End Function

    ''' <summary>
    ''' Parse a line of the CSV file, adding this row to the table
    ''' </summary>
    Private Sub ParseColumns(ByVal data As String, ByVal tableFile As DataTable, ByRef RowNo As Integer, ByRef ErrMsg As String)
        ' We don't necessarily have a 1:1 correspondence between
        ' CSV "columns" and DataTable columns...
        Dim colVal As StringBuilder = New StringBuilder()
        Dim colIndex As Integer   ' index into DataTable
        ' The first parsed line is the header only because the table has no columns yet.
        Dim isFirstRow As Boolean = tableFile.Columns.Count = 0
        Dim isInQuotes As Boolean = False
        Dim IsRowErr As Boolean = False ' Flag to know when to skip row i.e. when a row has a column value but no column name
        Dim newRow As DataRow = Nothing
        Dim NoCol As Integer
        If Not isFirstRow Then
            NoCol = tableFile.Columns.Count
            newRow = tableFile.NewRow()
        End If
        colIndex = 0


        ' Quotes only toggle the flag and are never kept. For example, x,"1,5",y gives the three
        ' values x, 1,5 and y, and a doubled quote simply disappears.
        For Each c As Char In data.ToCharArray()
            Select Case c
                Case ","
                    ' If we're in quotes, this comma is just part of the column
                    If isInQuotes Then
                        colVal.Append(c)
                        ' otherwise, make a new column
                    Else
                        AddColumnOrValue(colVal, isFirstRow, tableFile, newRow, colIndex, NoCol, IsRowErr)
                    End If
                Case """"
                    ' Turn on/off our "in quotes" flag.
                    ' Assumes that there are no column values enclosed in two sets of quotes,
                    ' as is allowed in MS Office products.
                    isInQuotes = Not isInQuotes
                Case Else
                    colVal.Append(c)
            End Select
        Next    ' char c

        ' At end of data: wrap up, finish the line of code...
        AddColumnOrValue(colVal, isFirstRow, tableFile, newRow, colIndex, NoCol, IsRowErr)
        ' A short row leaves its remaining columns DBNull. A row with extra non-blank values is
        ' dropped and its line number recorded.
        If Not isFirstRow And Not IsRowErr Then tableFile.Rows.Add(newRow)
        If IsRowErr Then ErrMsg = ErrMsg & RowNo.ToString.Trim & ","
    End Sub

    ''' <summary>
    ''' Assigns newColVal to either a new column (if we're building the table)
    ''' or to the value of the given row and column in the DataTable.
    ''' </summary>
    Private Sub AddColumnOrValue(ByRef buildText As StringBuilder, ByVal isFirstRow As Boolean, ByVal tableFile As DataTable, ByVal newRow As DataRow, ByRef columnIndex As Integer, ByVal NoCol As Integer, ByRef IsRowErr As Boolean)
        Dim newColVal As String = buildText.ToString()
        ' Check different scenarios
        If isFirstRow Then
            ' Column header. We assume column types to be string values.
            tableFile.Columns.Add(newColVal, GetType(String))
        Else
            ' Some value
            If columnIndex > NoCol - 1 Then
                ' Extra blank values such as trailing commas are ignored. With 3 columns, "a,b,c,"
                ' is kept but "a,b,c,d" is rejected.
                If newColVal.Trim.Length > 0 Then
                    IsRowErr = True
                End If

            Else
                newRow(columnIndex) = newColVal
            End If
            columnIndex = columnIndex + 1
        End If
        ' buildText is ByRef, so this resets the caller's builder for the next value.
        buildText = New StringBuilder()
    End Sub

#End Region

#Region " Cleanup "


    ''' <summary>
    ''' Disposes this object and closes any associated
    ''' TextReader or Stream (closing it if it is the only owner)
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the reader also closes its stream, so only one of them needs closing.
        If Not reader Is Nothing Then
            reader.Close()
        ElseIf Not stream Is Nothing Then
            stream.Close()
        End If
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
#End Region

#Region " CSVReaderException "
''' <summary>
''' Basic Exception to be thrown when errors occur with CSVReader.
''' </summary>
Public Class CSVReaderException : Inherits ApplicationException

    ''' <summary>
    ''' Basic constructor with message quoted in base constructor.
    ''' </summary>
    ''' <param name="message">The error message to display.</param>
    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub
End Class
#End Region
