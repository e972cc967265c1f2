' Stands in for DevExpress.XtraTab (DevExpress WinForms): XtraTabControl and XtraTabPage over
' System.Windows.Forms.TabControl and TabPage, with pages that can be disabled and the DevExpress events.

Namespace DevExpress.XtraTab

    ''' <summary>Arguments of Selected and Deselected: the page and its index.</summary>
    Public Class TabPageEventArgs
        Inherits EventArgs

        Private ReadOnly m_Page As XtraTabPage
        Private ReadOnly m_PageIndex As Integer

        Public Sub New(ByVal page As XtraTabPage, ByVal pageIndex As Integer)
            m_Page = page
            m_PageIndex = pageIndex
        End Sub

        Public ReadOnly Property Page() As XtraTabPage
            Get
                Return m_Page
            End Get
        End Property

        Public ReadOnly Property PageIndex() As Integer
            Get
                Return m_PageIndex
            End Get
        End Property
    End Class

    ''' <summary>Arguments of Deselecting; Cancel keeps the current page.</summary>
    Public Class TabPageCancelEventArgs
        Inherits TabPageEventArgs

        Private m_Cancel As Boolean

        Public Sub New(ByVal page As XtraTabPage, ByVal pageIndex As Integer, ByVal cancel As Boolean)
            MyBase.New(page, pageIndex)
            m_Cancel = cancel
        End Sub

        Public Property Cancel() As Boolean
            Get
                Return m_Cancel
            End Get
            Set(ByVal value As Boolean)
                m_Cancel = value
            End Set
        End Property
    End Class

    ''' <summary>Arguments of SelectedPageChanged: the page left and the page entered.</summary>
    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Private ReadOnly m_PrevPage As XtraTabPage
        Private ReadOnly m_Page As XtraTabPage

        Public Sub New(ByVal prevPage As XtraTabPage, ByVal page As XtraTabPage)
            m_PrevPage = prevPage
            m_Page = page
        End Sub

        Public ReadOnly Property PrevPage() As XtraTabPage
            Get
                Return m_PrevPage
            End Get
        End Property

        Public ReadOnly Property Page() As XtraTabPage
            Get
                Return m_Page
            End Get
        End Property
    End Class

    Public Delegate Sub TabPageEventHandler(ByVal sender As Object, ByVal e As TabPageEventArgs)
    Public Delegate Sub TabPageCancelEventHandler(ByVal sender As Object, ByVal e As TabPageCancelEventArgs)
    Public Delegate Sub TabPageChangedEventHandler(ByVal sender As Object, ByVal e As TabPageChangedEventArgs)

    ''' <summary>
    ''' A tab control of XtraTabPages. A page with PageEnabled False cannot be selected, by the user or by
    ''' code. Changing pages raises Deselecting, Deselected, Selected and SelectedPageChanged.
    ''' </summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private m_CurrentPage As XtraTabPage
        Private m_PendingDeselected As TabPageEventArgs

        Public Shadows Event Deselecting As TabPageCancelEventHandler
        Public Shadows Event Selected As TabPageEventHandler
        Public Shadows Event Deselected As TabPageEventHandler
        Public Event SelectedPageChanged As TabPageChangedEventHandler

        <DefaultValue(CType(Nothing, Object))>
        Public Property SelectedTabPage() As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                If value Is Nothing OrElse Not value.PageEnabled OrElse Not TabPages.Contains(value) Then Return
                SelectedTab = value
            End Set
        End Property

        <Browsable(False)>
        Public Property SelectedTabPageIndex() As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                If value < 0 OrElse value >= TabPages.Count Then Return
                ' TabPages here is the WinForms collection and can also hold plain TabPages,
                ' unlike DevExpress, whose TabPages holds only XtraTabPage items. If the index
                ' points to a plain TabPage, the cast gives Nothing, so the setter returns early
                ' and the selection stays as it was.
                SelectedTabPage = TryCast(TabPages(value), XtraTabPage)
            End Set
        End Property

        ''' <summary>
        ''' A plain TabPage is not an XtraTabPage, so this check always counts it as enabled. Such a
        ''' page can be selected by clicks and by code, and the event arguments raised for it carry
        ''' Nothing as the page.
        ''' </summary>
        Private Shared Function PageEnabledOf(ByVal page As TabPage) As Boolean
            Dim xp As XtraTabPage = TryCast(page, XtraTabPage)
            Return xp Is Nothing OrElse xp.PageEnabled
        End Function

        ' The DevExpress order is Deselecting, (selecting,) Deselected, Selected, SelectedPageChanged. Mono's
        ' TabControl raises Deselected from within Deselecting, so Deselected waits until the new page is
        ' accepted (not disabled).
        Protected Overrides Sub OnDeselecting(ByVal e As TabControlCancelEventArgs)
            m_PendingDeselected = Nothing
            Dim args As New TabPageCancelEventArgs(TryCast(e.TabPage, XtraTabPage), e.TabPageIndex, e.Cancel)
            RaiseEvent Deselecting(Me, args)
            e.Cancel = args.Cancel
            MyBase.OnDeselecting(e)
        End Sub

        Protected Overrides Sub OnSelecting(ByVal e As TabControlCancelEventArgs)
            If e.TabPage IsNot Nothing AndAlso Not PageEnabledOf(e.TabPage) Then e.Cancel = True
            If e.Cancel Then m_PendingDeselected = Nothing Else RaisePendingDeselected()
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnDeselected(ByVal e As TabControlEventArgs)
            MyBase.OnDeselected(e)
            m_PendingDeselected = New TabPageEventArgs(TryCast(e.TabPage, XtraTabPage), e.TabPageIndex)
        End Sub

        Protected Overrides Sub OnSelected(ByVal e As TabControlEventArgs)
            MyBase.OnSelected(e)
            RaisePendingDeselected()
            RaiseEvent Selected(Me, New TabPageEventArgs(TryCast(e.TabPage, XtraTabPage), e.TabPageIndex))
        End Sub

        Private Sub RaisePendingDeselected()
            Dim args As TabPageEventArgs = m_PendingDeselected
            m_PendingDeselected = Nothing
            If args IsNot Nothing Then RaiseEvent Deselected(Me, args)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim prev As XtraTabPage = m_CurrentPage
            m_CurrentPage = SelectedTabPage
            If prev IsNot m_CurrentPage Then RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, m_CurrentPage))
        End Sub

        ''' <summary>A click on the header of a disabled page does nothing.</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            For i As Integer = 0 To TabPages.Count - 1
                If Not PageEnabledOf(TabPages(i)) AndAlso GetTabRect(i).Contains(e.Location) Then Return
            Next
            MyBase.OnMouseDown(e)
        End Sub

        Private Sub BeginInitCore() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInitCore() Implements ISupportInitialize.EndInit
            m_CurrentPage = SelectedTabPage
        End Sub
    End Class

    ''' <summary>A tab page that can be disabled (PageEnabled): it cannot be selected and its controls are disabled.</summary>
    Public Class XtraTabPage
        Inherits TabPage

        Private m_PageEnabled As Boolean = True

        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub

        <DefaultValue(True)>
        Public Property PageEnabled() As Boolean
            Get
                Return m_PageEnabled
            End Get
            Set(ByVal value As Boolean)
                If m_PageEnabled = value Then Return
                m_PageEnabled = value
                Enabled = value
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property
    End Class

End Namespace
