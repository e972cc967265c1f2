''' <summary>
''' A one-line text prompt: InputBox shows it and returns how it was closed, with the text in Value.
''' </summary>
Public Class InputDialog

    Public Shared Function InputBox(ByVal Prompt As String, ByVal Title As String, ByVal DefaultValue As String, ByRef Value As String) As DialogResult
        Using dlg As New InputDialog
            dlg.Text = Title
            dlg.lblPrompt.Text = Prompt
            dlg.txtValue.Text = DefaultValue
            Dim r As DialogResult = dlg.ShowDialog()
            Value = dlg.txtValue.Text
            Return r
        End Using
    End Function

End Class
