''' <summary>
''' Asks for a range of days. Set Title, Prompt, BegDate and EndDate before showing.
''' </summary>
Public Class dfrmGetDateRange

    Public WriteOnly Property Title() As String
        Set(ByVal value As String)
            Me.Text = value
        End Set
    End Property

    Public WriteOnly Property Prompt() As String
        Set(ByVal value As String)
            lblPrompt.Text = value
        End Set
    End Property

    Public Property BegDate() As Date
        Get
            Return dtpBegDate.Value.Date
        End Get
        Set(ByVal value As Date)
            dtpBegDate.Value = value
        End Set
    End Property

    Public Property EndDate() As Date
        Get
            Return dtpEndDate.Value.Date
        End Get
        Set(ByVal value As Date)
            dtpEndDate.Value = value
        End Set
    End Property

End Class
