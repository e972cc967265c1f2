''' <summary>
''' Keeps a numeric text editor to number-like input and turns its typed text into a Single.
''' Entering the editor selects any existing text. Key presses are filtered to digits, minus,
''' period, space and backspace. When the editor parses its value, empty text becomes DBNull and
''' other strings are converted.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub DeveloperExpressTextEditNumeric_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles txtNumericEdit.Enter
        Dim dxTextEdit As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If Util.IsNothing2(dxTextEdit.Text) = False Then
            dxTextEdit.Select(0, dxTextEdit.Text.Length)
        End If
    End Sub

    Private Sub DeveloperExpressTextEditNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
       Handles txtNumericEdit.KeyPress
        ' InStr returns 0 when the typed character is outside the allowed set. Backspace is let
        ' through before the key is swallowed so that deleting still works.
        If InStr("0123456789-. ", e.KeyChar) = 0 Then
            If Asc(e.KeyChar) = Keys.Back Then Exit Sub
            e.Handled = True
        End If
    End Sub
    Private Sub DeveloperExpressTextEditNumeric_ParseEditValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ConvertEditValueEventArgs) _
Handles txtNumericEdit.ParseEditValue

        If String.IsNullOrEmpty(e.Value.ToString) Then
            e.Value = DBNull.Value
            e.Handled = True
        Else
            If TypeOf e.Value Is String Then
                Try
                    ' If conversion fails, for example "1-2", the exception is swallowed and
                    ' e.Value stays the original string.
                    e.Value = Convert.ToSingle(e.Value)
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

End Class
