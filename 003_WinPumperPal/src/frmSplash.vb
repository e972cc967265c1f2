''' <summary>
''' The start-up splash. Set the texts before Show; Main closes it once the main window has loaded.
''' </summary>
Public Class frmSplash

    Public WriteOnly Property Title() As String
        Set(ByVal value As String)
            lblTitle.Text = value
        End Set
    End Property

    Public WriteOnly Property SubTitle1() As String
        Set(ByVal value As String)
            lblSubTitle1.Text = value
        End Set
    End Property

    Public WriteOnly Property SubTitle2() As String
        Set(ByVal value As String)
            lblSubTitle2.Text = value
        End Set
    End Property

    Public WriteOnly Property Copyright_() As String
        Set(ByVal value As String)
            lblCopyright.Text = value
        End Set
    End Property

    Private Sub frmSplash_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Main goes on loading on this thread, so the splash is painted now.
        Application.DoEvents()
    End Sub

End Class
