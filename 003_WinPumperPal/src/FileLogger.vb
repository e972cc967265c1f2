Imports System.text
Imports System.IO
Public Class FileLogger
    Private FileWriter As FileStream
    Private strLogFilePath As String

    Public Sub New(ByVal LogFilePath As String)
        strLogFilePath = LogFilePath
    End Sub

    ''' <summary>
    ''' Appends one line per call, making at most 3 attempts with 500 ms between them, for example
    ''' while another writer holds the file. The third failure is rethrown.
    ''' </summary>
    Public Sub AddText(ByVal sMessage As String)
        Dim bWritten As Boolean
        Dim i As Integer
        'Try to write to the file up to 3 times

        Do
            'Try to add text to the file 
            Try
                i = i + 1
                Dim encoding As New System.Text.UTF8Encoding(True)
                ' GetBytes never includes the byte-order mark, so the file is written without one
                ' even when it is created here.
                Dim buffer() As Byte = encoding.GetBytes(sMessage & vbNewLine)
                If File.Exists(strLogFilePath) Then
                    'Open the file if it already exists
                    FileWriter = File.Open(strLogFilePath, FileMode.Append)
                Else
                    'Create a file if it is not already there
                    FileWriter = File.Create(strLogFilePath)
                End If
                FileWriter.Write(buffer, 0, buffer.Length)
                FileWriter.Flush()
                FileWriter.Close()
                'A write that got through ends the loop
                bWritten = True
            Catch ex As Exception
                If FileWriter IsNot Nothing Then
                    Try
                        FileWriter.Close()
                    Catch
                    End Try
                    FileWriter = Nothing
                End If
                Util.Sleep(250)
                If i = 3 Then 'Toss ther final Exception should 3 fail
                    Throw ex
                End If
                Util.Sleep(250)

            End Try

        Loop Until (i = 3) Or bWritten

    End Sub
End Class
