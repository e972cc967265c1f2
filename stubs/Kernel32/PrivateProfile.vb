' Stands in for the profile (ini file) functions of Windows' kernel32.dll that part 003's IniFile declares:
' GetPrivateProfileString, GetPrivateProfileInt, WritePrivateProfileString (and its flush form),
' GetPrivateProfileSection, WritePrivateProfileSection and GetPrivateProfileSectionNames. They read and
' write the file as Windows does: "[Section]" lines, "Key=Value" lines, names matched without regard to
' case, blanks around names and values dropped, ";" lines left alone, a default for a missing key. Each
' write goes straight to the file, so there is no cached copy to flush.

Public Module PrivateProfile

    Public Function GetPrivateProfileString(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Dim sValue As String = prvGetValue(lpApplicationName, lpKeyName, lpFileName)
        ' As in Windows, trailing blanks of the default are dropped.
        If sValue Is Nothing Then sValue = If(lpDefault, "").TrimEnd()
        lpReturnedString.Length = 0
        If nSize <= 0 Then Return 0
        If sValue.Length > nSize - 1 Then sValue = sValue.Substring(0, nSize - 1)
        lpReturnedString.Append(sValue)
        Return sValue.Length
    End Function

    ''' <summary>
    ''' The number at the start of the value (with its sign): "-1" gives -1, "12abc" gives 12, "abc"
    ''' gives 0. A missing key gives nDefault.
    ''' </summary>
    Public Function GetPrivateProfileInt(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal nDefault As Integer, ByVal lpFileName As String) As Integer
        Dim sValue As String = prvGetValue(lpApplicationName, lpKeyName, lpFileName)
        If sValue Is Nothing Then Return nDefault
        Dim i As Integer = 0
        Dim bNegative As Boolean = False
        If sValue.StartsWith("-") OrElse sValue.StartsWith("+") Then
            bNegative = sValue.StartsWith("-")
            i = 1
        End If
        Dim lResult As Long = 0
        While i < sValue.Length AndAlso Char.IsDigit(sValue(i)) AndAlso lResult <= Integer.MaxValue
            lResult = lResult * 10 + AscW(sValue(i)) - AscW("0"c)
            i += 1
        End While
        If bNegative Then lResult = -lResult
        Return CInt(Math.Max(Integer.MinValue, Math.Min(Integer.MaxValue, lResult)))
    End Function

    ''' <summary>
    ''' Sets the key (adding the section and the key where they are missing). A Nothing value removes
    ''' the key, a Nothing key the whole section. Nonzero on success.
    ''' </summary>
    Public Function WritePrivateProfileString(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
        ' All Nothing is Windows' request to flush its cache; there is none here.
        If lpApplicationName Is Nothing Then Return 1
        Try
            Dim lines As List(Of String) = prvReadLines(lpFileName)
            Dim iSection As Integer = prvFindSection(lines, lpApplicationName)
            If lpKeyName Is Nothing Then
                If iSection >= 0 Then lines.RemoveRange(iSection, prvSectionEnd(lines, iSection) - iSection)
            ElseIf lpString Is Nothing Then
                If iSection >= 0 Then
                    Dim iKey As Integer = prvFindKey(lines, iSection, lpKeyName)
                    If iKey >= 0 Then lines.RemoveAt(iKey)
                End If
            Else
                Dim sLine As String = lpKeyName.Trim() & "=" & lpString
                If iSection < 0 Then
                    lines.Add("[" & lpApplicationName.Trim() & "]")
                    lines.Add(sLine)
                Else
                    Dim iKey As Integer = prvFindKey(lines, iSection, lpKeyName)
                    If iKey >= 0 Then
                        lines(iKey) = sLine
                    Else
                        lines.Insert(prvLastLineOfSection(lines, iSection) + 1, sLine)
                    End If
                End If
            End If
            prvWriteLines(lpFileName, lines)
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' WritePrivateProfileString with Nothing for section, key and value, passed as zeros: flushes
    ''' Windows' cached copy of the file. Here each write is on the file already.
    ''' </summary>
    Public Function FlushPrivateProfileString(ByVal lpApplicationName As Integer, ByVal lpKeyName As Integer, ByVal lpString As Integer, ByVal lpFileName As String) As Integer
        Return WritePrivateProfileString(Nothing, Nothing, Nothing, lpFileName)
    End Function

    ''' <summary>
    ''' Replaces the section's lines with the NUL-separated "Key=Value" lines of lpString; Nothing
    ''' removes the section.
    ''' </summary>
    Public Function WritePrivateProfileSection(ByVal lpAppName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
        Try
            Dim lines As List(Of String) = prvReadLines(lpFileName)
            Dim iSection As Integer = prvFindSection(lines, lpAppName)
            If iSection >= 0 Then lines.RemoveRange(iSection, prvSectionEnd(lines, iSection) - iSection)
            If lpString IsNot Nothing Then
                If iSection < 0 Then iSection = lines.Count
                lines.Insert(iSection, "[" & lpAppName.Trim() & "]")
                For Each sLine As String In lpString.Split(ChrW(0))
                    If sLine.Trim().Length > 0 Then
                        iSection += 1
                        lines.Insert(iSection, sLine)
                    End If
                Next
            End If
            prvWriteLines(lpFileName, lines)
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Puts the section names into the buffer, each ended by a NUL and the list by one more, as far as
    ''' nSize bytes allow. Returns the bytes put in, without the last NUL.
    ''' </summary>
    Public Function GetPrivateProfileSectionNames(ByVal lpszReturnBuffer As Byte(), ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Dim sb As New StringBuilder
        For Each sLine As String In prvReadLines(lpFileName)
            Dim sName As String = prvSectionName(sLine)
            If sName IsNot Nothing Then sb.Append(sName).Append(ChrW(0))
        Next
        Return prvFillBuffer(sb.ToString(), lpszReturnBuffer, nSize)
    End Function

    ''' <summary>
    ''' Puts the section's "Key=Value" lines into the front of the buffer, each ended by a NUL and the
    ''' list by one more, as far as nSize characters allow; the rest of the buffer is kept. Returns the
    ''' characters put in, without the last NUL.
    ''' </summary>
    Public Function GetPrivateProfileSection(ByVal lpAppName As String, ByRef lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Dim sb As New StringBuilder
        Dim lines As List(Of String) = prvReadLines(lpFileName)
        Dim iSection As Integer = prvFindSection(lines, lpAppName)
        If iSection >= 0 Then
            For i As Integer = iSection + 1 To prvSectionEnd(lines, iSection) - 1
                ' A key line comes back as "Key=Value" without the blanks around the two.
                Dim sLine As String = lines(i).Trim()
                Dim sKey As String = prvKeyName(sLine)
                If sKey IsNot Nothing Then sLine = sKey & "=" & sLine.Substring(sLine.IndexOf("="c) + 1).Trim()
                If sLine.Length > 0 AndAlso Not sLine.StartsWith(";") Then sb.Append(sLine).Append(ChrW(0))
            Next
        End If
        Dim aBuffer(Math.Max(nSize, 0)) As Byte
        Dim iCount As Integer = prvFillBuffer(sb.ToString(), aBuffer, nSize)
        Dim sFilled As String = Encoding.Default.GetString(aBuffer, 0, Math.Min(iCount + 2, Math.Max(nSize, 0)))
        If lpReturnedString Is Nothing Then lpReturnedString = ""
        If lpReturnedString.Length > sFilled.Length Then sFilled &= lpReturnedString.Substring(sFilled.Length)
        lpReturnedString = sFilled
        Return iCount
    End Function

#Region " The file "

    ' The value of the key in the section, without blanks around it or one pair of quotes around it;
    ' Nothing when the file, section or key is missing.
    Private Function prvGetValue(ByVal sSection As String, ByVal sKey As String, ByVal sFileName As String) As String
        Dim lines As List(Of String) = prvReadLines(sFileName)
        Dim iSection As Integer = prvFindSection(lines, sSection)
        If iSection < 0 Then Return Nothing
        Dim iKey As Integer = prvFindKey(lines, iSection, sKey)
        If iKey < 0 Then Return Nothing
        Dim sValue As String = lines(iKey).Substring(lines(iKey).IndexOf("="c) + 1).Trim()
        If sValue.Length >= 2 AndAlso (sValue(0) = """"c OrElse sValue(0) = "'"c) AndAlso sValue(sValue.Length - 1) = sValue(0) Then
            sValue = sValue.Substring(1, sValue.Length - 2)
        End If
        Return sValue
    End Function

    Private Function prvReadLines(ByVal sFileName As String) As List(Of String)
        If Not File.Exists(sFileName) Then Return New List(Of String)
        Return New List(Of String)(File.ReadAllLines(sFileName, Encoding.Default))
    End Function

    Private Sub prvWriteLines(ByVal sFileName As String, ByVal lines As List(Of String))
        Dim sb As New StringBuilder
        For Each sLine As String In lines
            sb.Append(sLine).Append(vbCrLf)
        Next
        File.WriteAllText(sFileName, sb.ToString(), Encoding.Default)
    End Sub

    ' The name of a "[Section]" line, or Nothing for any other line.
    Private Function prvSectionName(ByVal sLine As String) As String
        sLine = sLine.Trim()
        If Not sLine.StartsWith("[") OrElse sLine.IndexOf("]"c) < 0 Then Return Nothing
        Return sLine.Substring(1, sLine.IndexOf("]"c) - 1).Trim()
    End Function

    ' The key of a "Key=Value" line, or Nothing for any other line.
    Private Function prvKeyName(ByVal sLine As String) As String
        sLine = sLine.Trim()
        If sLine.StartsWith(";") OrElse sLine.StartsWith("[") OrElse sLine.IndexOf("="c) < 0 Then Return Nothing
        Return sLine.Substring(0, sLine.IndexOf("="c)).Trim()
    End Function

    Private Function prvFindSection(ByVal lines As List(Of String), ByVal sSection As String) As Integer
        If sSection Is Nothing Then Return -1
        For i As Integer = 0 To lines.Count - 1
            If String.Compare(prvSectionName(lines(i)), sSection.Trim(), StringComparison.OrdinalIgnoreCase) = 0 Then Return i
        Next
        Return -1
    End Function

    ' The index after the section's last line: the next section's line, or the end of the file.
    Private Function prvSectionEnd(ByVal lines As List(Of String), ByVal iSection As Integer) As Integer
        For i As Integer = iSection + 1 To lines.Count - 1
            If prvSectionName(lines(i)) IsNot Nothing Then Return i
        Next
        Return lines.Count
    End Function

    ' The section's last line that isn't blank, so a new key goes before any blank lines between sections.
    Private Function prvLastLineOfSection(ByVal lines As List(Of String), ByVal iSection As Integer) As Integer
        Dim iLast As Integer = iSection
        For i As Integer = iSection + 1 To prvSectionEnd(lines, iSection) - 1
            If lines(i).Trim().Length > 0 Then iLast = i
        Next
        Return iLast
    End Function

    Private Function prvFindKey(ByVal lines As List(Of String), ByVal iSection As Integer, ByVal sKey As String) As Integer
        If sKey Is Nothing Then Return -1
        For i As Integer = iSection + 1 To prvSectionEnd(lines, iSection) - 1
            If String.Compare(prvKeyName(lines(i)), sKey.Trim(), StringComparison.OrdinalIgnoreCase) = 0 Then Return i
        Next
        Return -1
    End Function

    ' Copies the NUL-separated list into the buffer with a final NUL, cut to nSize bytes as Windows
    ' cuts it (the last two bytes stay NULs). Returns the bytes put in, without the final NUL.
    Private Function prvFillBuffer(ByVal sList As String, ByVal aBuffer As Byte(), ByVal nSize As Integer) As Integer
        Dim aBytes() As Byte = Encoding.Default.GetBytes(sList)
        If nSize < 2 Then Return 0
        Dim iCount As Integer = aBytes.Length
        If iCount > nSize - 2 Then iCount = nSize - 2
        Array.Copy(aBytes, aBuffer, iCount)
        aBuffer(iCount) = 0
        aBuffer(iCount + 1) = 0
        Return iCount
    End Function

#End Region

End Module
