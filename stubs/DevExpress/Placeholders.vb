' Stands in for DevExpress namespaces that the program imports but takes no type from (DevExpress
' WinForms printing, reports, banded grid, rich-edit API, view-info and pop-up namespaces). A namespace
' exists only through a type, so each holds one small type that no program file names.

Namespace DevExpress.XtraPrinting
    ''' <summary>Page orientation of a printout.</summary>
    Public Enum PageOrientation
        [Default]
        Portrait
        Landscape
    End Enum
End Namespace

Namespace DevExpress.XtraPrintingLinks
    ''' <summary>A printing link made of other links.</summary>
    Public Class CompositeLink
        Inherits Component
    End Class
End Namespace

Namespace DevExpress.XtraReports.UI
    ''' <summary>A report.</summary>
    Public Class XtraReport
        Inherits Component
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid
    ''' <summary>A grid view with column bands.</summary>
    Public Class BandedGridView
        Inherits DevExpress.XtraGrid.Views.Grid.GridView
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.API.Native
    ''' <summary>A range of a rich-edit document.</summary>
    Public Interface DocumentRange
    End Interface
End Namespace

Namespace DevExpress.XtraRichEdit.Services
    ''' <summary>The service that makes rich-edit commands.</summary>
    Public Interface IRichEditCommandFactoryService
    End Interface
End Namespace

Namespace DevExpress.XtraRichEdit.Model
    ''' <summary>The model of a rich-edit document.</summary>
    Public Class DocumentModel
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Commands
    ''' <summary>A rich-edit command.</summary>
    Public MustInherit Class RichEditCommand
    End Class
End Namespace

Namespace DevExpress.XtraEditors.ViewInfo
    ''' <summary>Layout information of an editor.</summary>
    Public Class BaseEditViewInfo
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Popup
    ''' <summary>The pop-up window of a drop-down editor.</summary>
    Public Class PopupBaseForm
        Inherits Form
    End Class
End Namespace

Namespace DevExpress.XtraTab.ViewInfo
    ''' <summary>What lies at a point of a tab control.</summary>
    Public Class XtraTabHitInfo
    End Class
End Namespace
