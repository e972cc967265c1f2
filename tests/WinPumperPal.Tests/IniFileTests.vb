' The program's settings: PumperPal.ini and PumperPalUser.ini through IniFile.
Public Class IniFileTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets a temporary file with a fresh GUID in its name, so tests do not
    ''' share an ini; Dispose deletes it if a test created it.
    ''' </summary>
    Private ReadOnly m_sFile As String = Path.Combine(Path.GetTempPath(), "ini-" & Guid.NewGuid().ToString("N") & ".ini")

    Public Sub Dispose() Implements IDisposable.Dispose
        If File.Exists(m_sFile) Then File.Delete(m_sFile)
    End Sub

    <Fact>
    Public Sub WrittenKeysReadBack_SectionAndKeyWithoutRegardToCase()
        Dim ini As New IniFile(m_sFile)
        ini.WriteString("Settings", "LastRoute", "ACME_0001.sdf")
        ini.WriteBoolean("Settings", "AutoUpdate", True)
        ini.WriteInteger("ACME", "FTPPort", 2121)

        ' A second IniFile over the same path must see what the first one wrote. The lower-case
        ' section and key show that lookups ignore case.
        Dim ini2 As New IniFile(m_sFile)
        Assert.Equal("ACME_0001.sdf", ini2.GetString("settings", "lastroute"))
        Assert.True(ini2.GetBoolean("Settings", "AutoUpdate"))
        Assert.Equal(2121, ini2.GetInteger("ACME", "FTPPort", 21))
    End Sub

    <Fact>
    Public Sub MissingKey_GivesTheDefault()
        ' The file holds only BackupsToRetain, so each of the other three keys is missing and its
        ' read falls back to the default passed in. GetString with no default gives "".
        File.WriteAllText(m_sFile, "[Settings]" & vbCrLf & "BackupsToRetain=30" & vbCrLf)
        Dim ini As New IniFile(m_sFile)
        Assert.Equal(7, ini.GetInteger("Settings", "AutoUpdateEveryNoDays", 7))
        Assert.True(ini.GetBoolean("Settings", "ShowValidationMsg", True))
        Assert.Equal("", ini.GetString("Settings", "AutoUpdateURL"))
        Assert.Equal(30, ini.GetInteger("Settings", "BackupsToRetain", 1))
    End Sub

End Class
