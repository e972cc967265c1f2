Imports System.Net

''' <summary>
''' The FTP server on this machine that .ci/run starts for the test run (anonymous, writable; its
''' address in PUMPERPAL_TEST_FTP as host:port). Each test gets a support folder of its own there.
''' </summary>
Public Class TestFtpServer

    Public ReadOnly Host As String
    Public ReadOnly Port As Integer
    Public ReadOnly SupportFolder As String = "support_" & Guid.NewGuid().ToString("N").Substring(0, 8)

    Public Sub New()
        Dim sAddress As String = Environment.GetEnvironmentVariable("PUMPERPAL_TEST_FTP")
        If String.IsNullOrEmpty(sAddress) Then Throw New InvalidOperationException("PUMPERPAL_TEST_FTP (host:port of a writable anonymous FTP server, as .ci/run starts it) is not set")
        Host = sAddress.Split(":"c)(0)
        Port = CInt(sAddress.Split(":"c)(1))
        Dim req As FtpWebRequest = prvRequest(SupportFolder, WebRequestMethods.Ftp.MakeDirectory)
        req.GetResponse().Close()
    End Sub

    ''' <summary>
    ''' The company's FTP settings, as dfrmSettings writes them, pointing at this server.
    ''' </summary>
    Public Sub WriteSettings(ByVal ini As Global.WinPumperPal.IniFile, ByVal sCompany As String)
        ini.WriteString(sCompany, "FTPHostName", Host)
        ini.WriteInteger(sCompany, "FTPPort", Port)
        ini.WriteString(sCompany, "FTPUsername", "anonymous")
        ini.WriteString(sCompany, "FTPPassword", "test@localhost")
        ini.WriteString(sCompany, "FTPSupportFolder", SupportFolder)
        ini.WriteString(sCompany, "FTPDataFolder", SupportFolder)
        ini.WriteBoolean(sCompany, "FTPPassive", True)
        ini.WriteBoolean(sCompany, "FTPSecure", False)
    End Sub

    ''' <summary>
    ''' The names of the files in the support folder.
    ''' </summary>
    Public Function List() As List(Of String)
        Dim l As New List(Of String)
        Using resp As WebResponse = prvRequest(SupportFolder & "/", WebRequestMethods.Ftp.ListDirectory).GetResponse()
            Using sr As New StreamReader(resp.GetResponseStream())
                Do While sr.Peek() >= 0
                    l.Add(Path.GetFileName(sr.ReadLine().Trim()))
                Loop
            End Using
        End Using
        Return l
    End Function

    Private Function prvRequest(ByVal sPath As String, ByVal sMethod As String) As FtpWebRequest
        Dim req As FtpWebRequest = CType(WebRequest.Create(String.Format("ftp://{0}:{1}/{2}", Host, Port, sPath)), FtpWebRequest)
        req.Method = sMethod
        req.Credentials = New NetworkCredential("anonymous", "test@localhost")
        req.UsePassive = True
        Return req
    End Function

End Class
