''' <summary>
''' Asks for one date. Set Title, Prompt and Date before showing; Date holds the chosen day after OK.
''' </summary>
Public Class dfrmGetDate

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

    Public Property [Date]() As Date
        Get
            Return dtpDate.Value.Date
        End Get
        Set(ByVal value As Date)
            dtpDate.Value = value
        End Set
    End Property

End Class
