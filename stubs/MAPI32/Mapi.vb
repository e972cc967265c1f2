' Stand-in for the mail client that Simple MAPI (MAPI32.DLL's MAPISendMail) hands a message to. There is
' no mail client here: each message, with its recipients, subject, body and attachments, is written as
' a MIME .eml file (marked X-Unsent, so a mail program opens it as a draft to send) into the outbox
' folder that the caller names.

Public Class MapiMessage
    Public Property Subject As String = ""
    Public Property NoteText As String = ""
    ''' <summary>Addresses of the To recipients.</summary>
    Public ReadOnly Property Recips As New List(Of String)
    ''' <summary>Paths of the files to attach.</summary>
    Public ReadOnly Property Files As New List(Of String)
End Class

Public Module Mapi
    Public Const SUCCESS_SUCCESS As Integer = 0
    Public Const MAPI_E_FAILURE As Integer = 2
    Public Const MAPI_E_ATTACHMENT_NOT_FOUND As Integer = 11

    ''' <summary>
    ''' Writes the message to outboxFolder (made if missing) as yyyyMMdd-HHmmss-fff.eml. Returns
    ''' SUCCESS_SUCCESS, MAPI_E_ATTACHMENT_NOT_FOUND when an attachment is missing (nothing is
    ''' written), or MAPI_E_FAILURE when the file can't be written.
    ''' </summary>
    Public Function MAPISendMail(ByVal outboxFolder As String, ByVal message As MapiMessage) As Integer
        For Each sFile As String In message.Files
            If Not File.Exists(LocalPath(sFile)) Then Return MAPI_E_ATTACHMENT_NOT_FOUND
        Next
        Try
            Dim sBoundary As String = "----=_Part_" & Guid.NewGuid().ToString("N")
            Dim sb As New StringBuilder
            sb.Append("X-Unsent: 1").Append(vbCrLf)
            sb.Append("Date: ").Append(DateTimeOffset.Now.ToString("ddd, dd MMM yyyy HH:mm:ss ", Globalization.CultureInfo.InvariantCulture)).Append(DateTimeOffset.Now.ToString("zzz").Replace(":", "")).Append(vbCrLf)
            If message.Recips.Count > 0 Then sb.Append("To: ").Append(String.Join(", ", message.Recips)).Append(vbCrLf)
            sb.Append("Subject: ").Append(EncodeHeader(message.Subject)).Append(vbCrLf)
            sb.Append("MIME-Version: 1.0").Append(vbCrLf)
            sb.Append("Content-Type: multipart/mixed; boundary=""").Append(sBoundary).Append("""").Append(vbCrLf)
            sb.Append(vbCrLf)
            sb.Append("--").Append(sBoundary).Append(vbCrLf)
            sb.Append("Content-Type: text/plain; charset=utf-8").Append(vbCrLf)
            sb.Append("Content-Transfer-Encoding: 8bit").Append(vbCrLf).Append(vbCrLf)
            sb.Append(If(message.NoteText, "").Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)).Append(vbCrLf)
            For Each sFile As String In message.Files
                Dim sName As String = Path.GetFileName(LocalPath(sFile)).Replace("""", "")
                Dim bytes As Byte()
                Using fs As New FileStream(LocalPath(sFile), FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                    bytes = New Byte(CInt(fs.Length) - 1) {}
                    Dim iRead As Integer = 0
                    While iRead < bytes.Length
                        Dim n As Integer = fs.Read(bytes, iRead, bytes.Length - iRead)
                        If n <= 0 Then Exit While
                        iRead += n
                    End While
                End Using
                sb.Append("--").Append(sBoundary).Append(vbCrLf)
                sb.Append("Content-Type: application/octet-stream; name=""").Append(sName).Append("""").Append(vbCrLf)
                sb.Append("Content-Transfer-Encoding: base64").Append(vbCrLf)
                sb.Append("Content-Disposition: attachment; filename=""").Append(sName).Append("""").Append(vbCrLf).Append(vbCrLf)
                sb.Append(Convert.ToBase64String(bytes, Base64FormattingOptions.InsertLineBreaks)).Append(vbCrLf)
            Next
            sb.Append("--").Append(sBoundary).Append("--").Append(vbCrLf)

            Dim sFolder As String = LocalPath(outboxFolder)
            Directory.CreateDirectory(sFolder)
            Dim sStem As String = Path.Combine(sFolder, Date.Now.ToString("yyyyMMdd-HHmmss-fff"))
            Dim sEml As String = sStem & ".eml"
            Dim i As Integer = 1
            While File.Exists(sEml)
                sEml = sStem & "-" & i.ToString() & ".eml"
                i += 1
            End While
            File.WriteAllText(sEml, sb.ToString(), New UTF8Encoding(False))
            Return SUCCESS_SUCCESS
        Catch ex As Exception
            Return MAPI_E_FAILURE
        End Try
    End Function

    ''' <summary>Plain ASCII as it is; anything else as an RFC 2047 encoded word.</summary>
    Private Function EncodeHeader(ByVal sText As String) As String
        sText = If(sText, "").Replace(vbCr, " ").Replace(vbLf, " ")
        For Each ch As Char In sText
            If AscW(ch) > 126 Then Return "=?utf-8?B?" & Convert.ToBase64String(Encoding.UTF8.GetBytes(sText)) & "?="
        Next
        Return sText
    End Function

    Private Function LocalPath(ByVal sPath As String) As String
        If Path.DirectorySeparatorChar = "/"c Then Return sPath.Replace("\"c, "/"c)
        Return sPath
    End Function
End Module
