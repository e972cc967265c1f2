' Reads and writes values in one Windows profile (INI) file, whose path is fixed at construction,
' through the Win32 private-profile calls. Reads fill a fixed buffer and cut it to the length the
' call reports. Writes are followed by a cache flush. GetString2 and WriteString2 are a pair that
' stores spaces as tildes. The list methods split the null-separated blocks the API returns, and
' they return Nothing when anything throws.
Imports System.Text

Public Class IniFile

    ' The Windows profile functions (GetPrivateProfileString and its kin) come from the Kernel32 stand-in.

    ' class member variables
    Private strFilename As String

    Const MAX_ENTRY As Integer = 1024 'Max Profile key value pairs...

    Public Sub New(ByVal Filename As String)
        strFilename = Filename
    End Sub

    Public ReadOnly Property FileName() As String
        Get
            Return strFilename
        End Get
    End Property

    ''' <summary>
    ''' The call copies at most 255 characters and a closing null into the 256-character buffer, and
    ''' returns how many it copied, so longer values come back cut short. For a missing key it
    ''' copies Default instead, so Default's text is what is returned.
    ''' </summary>
    Public Function GetString(ByVal Section As String, ByVal Key As String, Optional ByVal [Default] As String = "") As String
        Dim strTemp As String = ""
        Dim Temp As New StringBuilder(256)
        Dim lNum As Integer

        lNum = GetPrivateProfileString(Section, Key, [Default], Temp, Temp.Capacity, strFilename)
        If lNum > 0 Then
            strTemp = Left(Temp.ToString(), lNum)
        End If
        Return strTemp
    End Function

    Public Function GetString2(ByVal Section As String, ByVal Key As String, ByVal [Default] As String) As String
        Dim strTemp As String = ""
        Dim Temp As New StringBuilder(256)
        Dim lNum As Integer

        lNum = GetPrivateProfileString(Section, Key, [Default], Temp, Temp.Capacity, strFilename)
        If lNum > 0 Then
            strTemp = Left(Temp.ToString(), lNum)
        End If
        ' Undoes WriteString2: a stored "My~Pump" comes back as "My Pump". Profile reads strip
        ' leading and trailing blanks, so spaces that are kept as tildes survive the round trip.
        strTemp = strTemp.Replace("~", " ")
        Return strTemp
    End Function

    Public Function GetInteger(ByVal Section As String, ByVal Key As String, Optional ByVal [Default] As Integer = 0) As Integer
        Return GetPrivateProfileInt(Section, Key, [Default], strFilename)
    End Function

    Public Function GetBoolean(ByVal Section As String, ByVal Key As String, Optional ByVal [Default] As Boolean = False) As Boolean
        ' CInt(True) is -1 in VB, and any nonzero stored number reads as True, so a stored "1" or
        ' "-1" both give True.
        Return (GetPrivateProfileInt(Section, Key, CInt([Default]), strFilename) <> 0)
    End Function

    Public Sub WriteString(ByVal Section As String, ByVal Key As String, ByVal Value As String)
        WritePrivateProfileString(Section, Key, Value, strFilename)
        Flush()
    End Sub

    Public Sub WriteString2(ByVal Section As String, ByVal Key As String, ByVal Value As String)
        Value = Value.Replace(" ", "~")
        WritePrivateProfileString(Section, Key, Value, strFilename)
        Flush()
    End Sub

    Public Sub WriteInteger(ByVal Section As String, ByVal Key As String, ByVal Value As Integer)
        WriteString(Section, Key, CType(Value, String))
        Flush()
    End Sub

    Public Sub WriteBoolean(ByVal Section As String, ByVal Key As String, ByVal Value As Boolean)
        ' Writes -1 for True and 0 for False, which GetBoolean reads back as the same value.
        WriteString(Section, Key, CType(CInt(Value), String))
        Flush()
    End Sub

    Private Sub Flush()
        'ByVal points to a VbNullString so, we encode that as zeros
        FlushPrivateProfileString(0, 0, 0, strFilename)
    End Sub

    Public Function DeleteKey(ByVal Section As String, ByVal key As String) As Boolean
        ' Passing Nothing as the value makes the API remove the key, and a nonzero result becomes
        ' True.
        Return CBool(WritePrivateProfileString(Section, key, Nothing, FileName))
    End Function

    Public Function DeleteSection(ByVal section As String) As Boolean
        Return CBool(WritePrivateProfileSection(section, Nothing, FileName))
    End Function

    Public Function GetSectionNames() As ArrayList
        Try
            Dim SectionNames As String
            Dim chrNull As Char = Chr(0)

            ' Allocate a 1k buffer.
            Dim bytReturn(MAX_ENTRY) As Byte

            ' Get the section name
            GetPrivateProfileSectionNames(bytReturn, MAX_ENTRY, strFilename)

            ' The API writes each section name followed by a null, then one more null, and leaves
            ' the rest of the buffer zero. For example, "Settings\0Pumps\0\0..." trims to
            ' "Settings\0Pumps" and splits into two names.
            SectionNames = System.Text.Encoding.ASCII.GetString(bytReturn)
            Dim CleanSections() As String = SectionNames.Trim(chrNull).Split(chrNull)
            Return New ArrayList(CleanSections)
        Catch
        End Try
        Return Nothing
    End Function

    Public Function GetKeyNames(ByVal Section As String) As ArrayList
        Try
            Dim strReturn As String
            Dim charNull As Char = Chr(0)

            Dim arrRaw As String()
            Dim arrItem As String
            Dim lineText As String

            strReturn = Space(MAX_ENTRY)
            GetPrivateProfileSection(Section, strReturn, MAX_ENTRY, strFilename)
            ' Trim removes only the unused space padding and not the nulls, so the split still
            ' sees every "key=value" entry.
            strReturn = strReturn.Trim
            arrRaw = strReturn.Split(charNull)

            Dim arrCleanList As New ArrayList
            Dim arrAllKeys As New ArrayList
            Dim arrCleanKey As String()

            For Each arrItem In arrRaw
                arrItem = TrimNull(arrItem)
                If arrItem.Length() > 0 Then
                    arrCleanList.Add(arrItem)
                End If
            Next

            For Each lineText In arrCleanList
                arrCleanKey = lineText.Split("="c)
                ' Only the text before the first '=' is kept, so "Speed=5" yields "Speed", and a
                ' line with no '=' is kept whole.
                arrAllKeys.Add(arrCleanKey(0))
            Next
            Return arrAllKeys

        Catch
        End Try
        ' Any exception ends here with Nothing rather than an empty list, so callers must check
        ' for it.
        Return Nothing
    End Function

End Class
