''' <summary>
''' Dialog for choosing a replacement property number for a lease. Before showing it, the caller
''' sets OldPropertyNumber, LeaseName and PumperPal, then reads NewPropertyNumber when the result is
''' OK. Clicking OK runs control validation first, then asks PumperPal whether a lease already has
''' the new number, and closes with OK only if both checks pass. PumperPal must be set before OK is
''' clicked.
''' </summary>
Public Class dfrmChangePropertyNumber

#Region " Member Variables "

    Private pumper As WinPumperPal

#End Region

#Region " Properties "

    Public Property OldPropertyNumber() As String
        Get
            Return txtCurrentPropertyNumber.Text
        End Get
        Set(ByVal Value As String)
            txtCurrentPropertyNumber.Text = Value
        End Set
    End Property
    Public ReadOnly Property NewPropertyNumber() As String
        Get
            Return txtNewPropertyNumber.Text
        End Get
    End Property
    Public Property LeaseName() As String
        Get
            Return txtLeaseName.Text
        End Get
        Set(ByVal Value As String)
            txtLeaseName.Text = Value
        End Set
    End Property
    Public Property PumperPal() As WinPumperPal
        Get
            Return pumper
        End Get
        Set(ByVal Value As WinPumperPal)
            pumper = Value
        End Set
    End Property

#End Region

#Region " default methods "

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' ValidateChildren raises each control's Validating event. If any handler cancels, the
        ' dialog stays open with the error provider's message showing.
        If (Me.ValidateChildren) Then
            '------check for existing row
            If (PumperPal.prvCheckExistingLeaseRow(NewPropertyNumber)) Then
                Dim strMsg As String = String.Format("There is already a lease with Property Number = '{0}'", NewPropertyNumber)
                Msg2.InfoMsg(strMsg, modMain.sApp)
                Exit Sub
            End If
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub txtNewPropertyNumber_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNewPropertyNumber.Validating
        ' The trimmed check catches whitespace-only input such as "   ", which the first test
        ' alone would accept.
        If (String.IsNullOrEmpty(txtNewPropertyNumber.Text) Or String.IsNullOrEmpty(txtNewPropertyNumber.Text.Trim)) Then
            m_dxErrorProvider.SetError(txtNewPropertyNumber, "Property Number is required")
            e.Cancel = True
        Else
            m_dxErrorProvider.SetError(txtNewPropertyNumber, Nothing)
            e.Cancel = False
            '------check for the right format
            If (txtNewPropertyNumber.Text <> txtNewPropertyNumber.Text.Trim) Then
                m_dxErrorProvider.SetError(txtNewPropertyNumber, "Not correct format")
                e.Cancel = True
            End If
            ' String.Equals is an ordinal, case-sensitive comparison, so "abc" against "ABC"
            ' counts as different. If both this check and the format check fail, this message
            ' replaces the format message.
            If (OldPropertyNumber.Equals(NewPropertyNumber)) Then
                m_dxErrorProvider.SetError(txtNewPropertyNumber, "New Property Number must be different than the old Property Number")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub dfrmChangePropertyNumber_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtNewPropertyNumber.Focus()
    End Sub

#End Region

End Class
