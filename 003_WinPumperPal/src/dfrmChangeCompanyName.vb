''' <summary>
''' Dialog for entering a new company name. The caller sets CurrentCompanyName before showing it,
''' and Load then displays that name and clears the entry box. Afterwards the caller reads
''' NewCompanyName.
''' </summary>
Public Class dfrmChangeCompanyName

    Private m_CurrentCompanyName As String
    Private m_NewCompanyName As String

    Private Sub dfrmChangePumperNumber_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----set the current info on the form
        lblCurrentCompanyName.Text = m_CurrentCompanyName
        txtNewCompanyName.Text = ""

    End Sub

    Public WriteOnly Property CurrentCompanyName() As String
        Set(ByVal Value As String)
            m_CurrentCompanyName = Value
        End Set
    End Property

    Public Property NewCompanyName() As String
        Get
            ' The getter reads the text box at call time, so the caller gets whatever the user
            ' typed.
            m_NewCompanyName = txtNewCompanyName.Text
            Return m_NewCompanyName
        End Get
        Set(ByVal Value As String)
            m_NewCompanyName = Value
        End Set
    End Property

End Class
