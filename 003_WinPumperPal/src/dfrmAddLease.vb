''' <summary>
''' Asks for a new lease's Property Number and Lease Name. OK is enabled once a Property Number is
''' entered, since it is the lease's key.
''' </summary>
Public Class dfrmAddLease

    Public ReadOnly Property PropertyNumber() As String
        Get
            Return txtPropertyNumber.Text.Trim
        End Get
    End Property

    Public ReadOnly Property LeaseName() As String
        Get
            Return txtLeaseName.Text.Trim
        End Get
    End Property

    Private Sub dfrmAddLease_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnOK.Enabled = False
    End Sub

    Private Sub txtPropertyNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPropertyNumber.TextChanged
        btnOK.Enabled = txtPropertyNumber.Text.Trim.Length > 0
    End Sub

End Class
