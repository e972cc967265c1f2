Namespace SendFileTo
    ''' <summary>
    ''' A mail message for the user's mail client. Add the recipients and attachments, then
    ''' SendMailPopup hands the message to the mail client through Simple MAPI's MAPISendMail, for the
    ''' user to finish and send. The mail client keeps its outbox in the user folder.
    ''' </summary>
    Public Class MAPI
        Private ReadOnly m_Recipients As New List(Of String)
        Private ReadOnly m_Attachments As New List(Of String)

        Public Sub AddRecipientTo(ByVal email As String)
            m_Recipients.Add(email)
        End Sub

        Public Sub AddAttachment(ByVal strAttachmentFileName As String)
            m_Attachments.Add(strAttachmentFileName)
        End Sub

        ''' <summary>
        ''' Returns MAPISendMail's result; any failure other than the user cancelling (1) is shown
        ''' as an error message.
        ''' </summary>
        Public Function SendMailPopup(ByVal strSubject As String, ByVal strBody As String) As Integer
            Dim msg As New MAPI32.MapiMessage
            msg.Subject = strSubject
            msg.NoteText = strBody
            msg.Recips.AddRange(m_Recipients)
            msg.Files.AddRange(m_Attachments)
            Dim iResult As Integer = MAPI32.MAPISendMail(sUserFolder & "Outbox\", msg)
            If iResult > 1 Then ErrMsg("MAPISendMail failed! " & GetErrorText(iResult), "")
            Return iResult
        End Function

        Private Function GetErrorText(ByVal iResult As Integer) As String
            Select Case iResult
                Case MAPI32.MAPI_E_ATTACHMENT_NOT_FOUND
                    Return "Attachment not found"
                Case Else
                    Return "General MAPI failure [" & iResult.ToString() & "]"
            End Select
        End Function
    End Class
End Namespace
