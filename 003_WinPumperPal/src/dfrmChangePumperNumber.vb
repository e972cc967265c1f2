' Dialog that shows a current pumper number and collects a new one from a numeric text editor. The
' caller sets CurrentPumperNumber before the form loads and reads NewPumperNumber afterwards, and
' the key filter and parser keep the editor value either a Decimal or DBNull.
Imports DevExpress.XtraEditors.Controls

Public Class dfrmChangePumperNumber
    Private m_CurrentPumperNumber As Integer
    Private m_NewPumperNumber As Integer

    ''' <summary>
    ''' The current number must be set before Load runs, or the label shows 0.
    ''' </summary>
    Private Sub dfrmChangePumperNumber_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblCurrentPumperNumber.Text = m_CurrentPumperNumber.ToString
    End Sub

    Public WriteOnly Property CurrentPumperNumber() As Integer
        Set(ByVal Value As Integer)
            m_CurrentPumperNumber = Value
        End Set
    End Property

    Public Property NewPumperNumber() As Integer
        Get
            ' The editor is re-read on every Get, and DBNull leaves the stored value unchanged. A
            ' Decimal is converted with VB rounding to even, so 2.5 gives 2.
            If Not IsDBNull(txtNewPumperNumber.EditValue) Then
                m_NewPumperNumber = txtNewPumperNumber.EditValue
            End If

            Return m_NewPumperNumber
        End Get
        Set(ByVal Value As Integer)
            m_NewPumperNumber = Value
        End Set
    End Property

    Private Sub DeveloperExpressTextEditNumeric_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewPumperNumber.Enter
        Dim txt As DevExpress.XtraEditors.TextEdit = sender

        ' Selecting the whole text means typing replaces the old value.
        If Not Util.IsNothing2(txt.Text) Then
            txt.Select(0, txt.Text.Length)
        End If
    End Sub

    Private Sub DeveloperExpressTextEditNumeric_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNewPumperNumber.KeyPress
        ' A nonzero InStr position means an allowed character. Every other key except backspace
        ' (code 8) is discarded.
        If InStr("0123456789-. ", e.KeyChar) Then
            Exit Sub
        ElseIf Asc(e.KeyChar) = 8 Then
            Exit Sub
        End If

        e.Handled = True
    End Sub

    Private Sub DeveloperExpressTextEditNumeric_ParseEditValue(ByVal sender As System.Object, ByVal e As ConvertEditValueEventArgs) Handles txtNewPumperNumber.ParseEditValue
        Dim Ex As Exception

        ' Empty text becomes DBNull, so NewPumperNumber falls back to its stored value.
        If String.IsNullOrEmpty(e.Value.ToString) Then
            e.Value = DBNull.Value
            e.Handled = True
        ElseIf TypeOf e.Value Is System.String Then
            Try
                e.Value = Convert.ToDecimal(e.Value)
            Catch Ex
                e.Value = DBNull.Value
                e.Handled = True
            End Try
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

    End Sub
End Class
