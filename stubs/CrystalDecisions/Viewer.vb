' Stand-in for CrystalDecisions.Windows.Forms of Crystal Reports for .NET: the viewer shows its report's
' text (see ReportDocument) in a read-only text box on the tab page of its page view, and shows it
' again whenever the report is refreshed.

Imports System.Drawing
Imports System.Windows.Forms

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
        GroupTree = 1
        ParameterPanel = 2
    End Enum

    Public Class PageView
        Inherits Control
    End Class

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly m_PageView As New PageView With {.Dock = DockStyle.Fill}
        Private ReadOnly m_Tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private ReadOnly m_Text As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both, .Font = New Font(FontFamily.GenericMonospace, 9)}
        Private m_ReportSource As Object

        Public Sub New()
            Dim page As New TabPage("Main Report")
            page.Controls.Add(m_Text)
            m_Tabs.TabPages.Add(page)
            m_PageView.Controls.Add(m_Tabs)
            Controls.Add(m_PageView)
        End Sub

        ''' <summary>
        ''' Unlike the Crystal viewer, which has a toolbar, group tree and parameter panel, this
        ''' control holds only the page view; nothing in this class reads ActiveViewIndex, the
        ''' selection formulas or the tool panel settings, so they change nothing it shows.
        ''' </summary>
        Public Property ActiveViewIndex As Integer
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""
        Public Property ToolPanelWidth As Integer = 200
        Public Property ToolPanelView As ToolPanelViewType = ToolPanelViewType.GroupTree

        ''' <summary>The ReportDocument to show.</summary>
        Public Property ReportSource As Object
            Get
                Return m_ReportSource
            End Get
            Set(ByVal value As Object)
                Dim rptOld As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(m_ReportSource, Global.CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If rptOld IsNot Nothing Then RemoveHandler rptOld.Refreshed, AddressOf Report_Refreshed
                m_ReportSource = value
                Dim rpt As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, Global.CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If rpt IsNot Nothing Then AddHandler rpt.Refreshed, AddressOf Report_Refreshed
                ShowReport()
            End Set
        End Property

        ''' <summary>The text the viewer shows.</summary>
        Public Overrides Property Text As String
            Get
                Return m_Text.Text
            End Get
            Set(ByVal value As String)
                m_Text.Text = value
            End Set
        End Property

        Private Sub Report_Refreshed(ByVal sender As Object, ByVal e As EventArgs)
            ShowReport()
        End Sub

        Private Sub ShowReport()
            Dim rpt As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(m_ReportSource, Global.CrystalDecisions.CrystalReports.Engine.ReportDocument)
            m_Text.Text = If(rpt Is Nothing, "", rpt.Render())
        End Sub
    End Class

End Namespace
