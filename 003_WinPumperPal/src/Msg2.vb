' Wraps MessageBox.Show in one-call helpers for error, warning, information and question dialogs,
' each using Application.ProductName as the caption when the title is left blank. Error overloads
' that take an exception pass it through FormatException or FormatSqlException. Those build a
' multi-line report of the message, the source and the stack frames that mention a line. The
' question helpers fold the dialog result into the few values their button set allows, so callers
' compare against a fixed set.
Imports System.Data.SqlClient

Module Msg2

    Sub ErrMsg(ByVal ex As Exception, Optional ByVal Title As String = "")
        If Title = "" Then
            Title = Application.ProductName
        End If
        MessageBox.Show(FormatException("", ex), Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub


    Sub ErrMsg(ByVal Msg As String, Optional ByVal Title As String = "")
        If Title = "" Then
            Title = Application.ProductName
        End If
        MessageBox.Show(Msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' When ex is Nothing, only Msg is shown. Otherwise Msg becomes the Error heading and the
    ''' exception text moves to a Message line.
    ''' </summary>
    Sub ErrMsg(ByVal Msg As String, ByVal ex As Exception, Optional ByVal Title As String = "")
        If Title = "" Then
            Title = Application.ProductName
        End If
        If IsNothing(ex) Then
            MessageBox.Show(Msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show(FormatException(Msg, ex), Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub


    ''' <summary>
    ''' A SqlException argument binds to this overload rather than the Exception one because its
    ''' type is more specific. The result is that only the plain server message is shown, without
    ''' source or stack lines.
    ''' </summary>
    Sub ErrMsg(ByVal sqlex As SqlException, Optional ByVal Title As String = "")
        If Title = "" Then
            Title = Application.ProductName
        End If
        MessageBox.Show(sqlex.Message, Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub


    Sub ErrMsg(ByVal Msg As String, ByVal sqlex As SqlException, Optional ByVal Title As String = "")
        If Title = "" Then
            Title = Application.ProductName
        End If
        If IsNothing(sqlex) Then
            MessageBox.Show(Msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show(FormatSqlException(Msg, sqlex), Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub


    Sub WarnMsg(ByVal Msg As String, Optional ByVal Title As String = "")
        If Title = "" Then
            Title = Application.ProductName
        End If
        MessageBox.Show(Msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub


    Sub InfoMsg(ByVal Msg As String, Optional ByVal Title As String = "")
        If Title = "" Then
            Title = Application.ProductName
        End If
        MessageBox.Show(Msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


    Function InfoOkCancelMsg(ByVal Msg As String, Optional ByVal Title As String = "", Optional ByVal DefaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
        Dim retval As DialogResult
        If Title = "" Then Title = Application.ProductName
        retval = MessageBox.Show(Msg, Title, MessageBoxButtons.OKCancel, MessageBoxIcon.Information, DefaultButton)
        ' DialogResult and MsgBoxResult share the same numbers for OK, Cancel, Yes and No, so the
        ' comparison and the returned value map one to one. Any result but OK, such as closing
        ' with Esc, returns Cancel.
        If retval = MsgBoxResult.Ok Then
            Return MsgBoxResult.Ok
        End If
        Return MsgBoxResult.Cancel
    End Function


    Sub ExclamationMsg(ByVal Msg As String, Optional ByVal Title As String = "")
        If Title = "" Then
            Title = Application.ProductName
        End If
        MessageBox.Show(Msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub


    Function YesNoQuestionMsg(ByVal Question As String, Optional ByVal Title As String = "", Optional ByVal DefaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
        Dim retval As DialogResult
        If Title = "" Then Title = Application.ProductName
        ' With only Yes and No buttons, any result other than Yes is returned as No.
        retval = MessageBox.Show(Question, Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question, DefaultButton)
        If retval = MsgBoxResult.Yes Then
            Return MsgBoxResult.Yes
        End If
        Return MsgBoxResult.No
    End Function


    ''' <summary>
    ''' Defaults to the second button, No, so pressing Enter does not confirm. Yes and No pass
    ''' through unchanged, and any other result becomes Cancel.
    ''' </summary>
    Function YesNoCancelQuestionMsg(ByVal Question As String, Optional ByVal Title As String = "", Optional ByVal DefaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button2) As DialogResult
        Dim retval As DialogResult
        If Title = "" Then
            Title = Application.ProductName
        End If
        retval = MessageBox.Show(Question, Title, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, DefaultButton)
        Select Case retval
            Case DialogResult.Yes
                Return DialogResult.Yes
            Case DialogResult.No
                Return DialogResult.No
            Case Else
                Return DialogResult.Cancel
        End Select
    End Function


    Function YesNoErrMsg(ByVal Question As String, Optional ByVal Title As String = "", Optional ByVal DefaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button2) As DialogResult
        Dim retval As DialogResult
        If Title = "" Then Title = Application.ProductName
        ' Same mapping as YesNoQuestionMsg, but with an error icon and No as the default button.
        retval = MessageBox.Show(Question, Title, MessageBoxButtons.YesNo, MessageBoxIcon.Error, DefaultButton)
        If retval = MsgBoxResult.Yes Then
            Return MsgBoxResult.Yes
        End If
        Return MsgBoxResult.No
    End Function


    Function YesNoWarningMsg(ByVal Question As String, Optional ByVal Title As String = "", Optional ByVal DefaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button2) As DialogResult
        Dim retval As DialogResult
        If Title = "" Then Title = Application.ProductName
        ' Same mapping as YesNoQuestionMsg, but with a warning icon and No as the default button.
        retval = MessageBox.Show(Question, Title, MessageBoxButtons.YesNo, MessageBoxIcon.Warning, DefaultButton)
        If retval = MsgBoxResult.Yes Then
            Return MsgBoxResult.Yes
        End If
        Return MsgBoxResult.No
    End Function


    Function FormatException(ByVal Title As String, ByVal ex As Exception) As String
        Dim i As Integer
        Dim retMsg As String = ""
        Dim tmpMsg As String = ""

        ' Splitting on the two characters of vbCrLf separately leaves an empty entry between each
        ' CR and LF. Those entries, and every frame without the text "line", become blank lines,
        ' and the later Trim removes the blank lines at the ends.
        Dim lines() As String = ex.StackTrace.Split(vbCrLf.ToCharArray)

        For i = 0 To lines.Length() - 1
            tmpMsg &= CStr(IIf(InStr(lines(i), "line") > 0, lines(i), "")) & vbCrLf
        Next

        retMsg &= vbCrLf & vbCrLf
        ' With no Title, as in FormatException("", ex), the message itself is the Error line. With
        ' a Title such as "Save failed", that title is the Error line and the exception message
        ' follows as Message.
        If Title = String.Empty Then
            retMsg &= " Error    : " & ex.Message & vbCrLf & vbCrLf
        Else
            retMsg &= " Error    : " & Title & vbCrLf & vbCrLf
            retMsg &= " Message  : " & ex.Message & vbCrLf & vbCrLf
        End If

        If ex.Source.Length() > 0 Then
            retMsg &= " Source   : " & ex.Source & vbCrLf & vbCrLf
        End If
        If Len(tmpMsg) > 0 Then
            retMsg &= " Location:" & vbCrLf & tmpMsg.Trim()
        End If
        Return retMsg
    End Function


    Function FormatSqlException(ByVal Title As String, ByVal sqlex As SqlException) As String
        Dim i As Integer
        Dim retMsg As String = ""
        Dim tmpMsg As String = ""

        ' Uses the same frame filtering and heading layout as FormatException, with an ErrorCode
        ' line added before Source.
        Dim lines() As String = sqlex.StackTrace.Split(vbCrLf.ToCharArray)

        For i = 0 To lines.Length() - 1
            tmpMsg &= CStr(IIf(InStr(lines(i), "line") > 0, lines(i), "")) & vbCrLf
        Next

        retMsg &= vbCrLf & vbCrLf
        If Title = String.Empty Then
            retMsg &= " Error    : " & sqlex.Message & vbCrLf & vbCrLf
        Else
            retMsg &= " Error    : " & Title & vbCrLf & vbCrLf
            retMsg &= " Message  : " & sqlex.Message & vbCrLf & vbCrLf
        End If
        If sqlex.ErrorCode.ToString.Length() > 0 Then
            retMsg &= " ErrorCode : " & sqlex.ErrorCode & vbCrLf & vbCrLf
        End If
        If sqlex.Source.Length() > 0 Then
            retMsg &= " Source    : " & sqlex.Source & vbCrLf & vbCrLf
        End If
        If Len(tmpMsg) > 0 Then
            retMsg &= " Location  : " & vbCrLf & tmpMsg.Trim()
        End If
        Return retMsg
    End Function

End Module
