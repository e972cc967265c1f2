''' <summary>
''' Shows a block of text in a window: setting Message writes it straight into txtMessage, while
''' Title is only stored and copied to the caption on Load, so set Title before showing the form.
''' </summary>
Public Class frmFloatingMessage

    Dim m_Title As String
    Private m_Message As String

    Private Sub frmLogFileViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = m_Title
    End Sub

    Public WriteOnly Property Title() As String
        Set(ByVal value As String)
            m_Title = value
        End Set
    End Property

    Public WriteOnly Property Message() As String
        Set(ByVal value As String)
            m_Message = value
            Me.txtMessage.Text = m_Message

        End Set
    End Property

End Class
