' Loads the "Multiple Day Report Lease.rpt" layout embedded in the assembly as a strongly typed
' Crystal Reports document, and adds a component that hands out instances of it to report-source
' caching. The report class finds its layout through ResourceName and FullResourceName, then
' exposes seven sections and one parameter field by fixed index. CachedMultiple_Day_Report_Lease
' creates a new report per CreateReport call, copying its own Site onto it, and reports constant
' cache settings. Every setter in both classes is empty, so assigned values are dropped.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class Multiple_Day_Report_Lease
    Inherits ReportClass
    
    Public Sub New()
    End Sub
    
    Public Overrides Property ResourceName() As String
        Get
            ' The empty setter means this name cannot be overridden by assignment.
            Return "Multiple Day Report Lease.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property FullResourceName() As String
        Get
            ' Built by hand as "WinPumperPal." plus the value of ResourceName, so the two must
            ' change together if the .rpt file is renamed.
            Return "WinPumperPal.Multiple Day Report Lease.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from the designer's generated code and from the property grid, so it is used only
    ''' from code.
    ''' </summary>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The lookup is positional, so the layout's sections must keep this order for the
            ' accessors to return what their names say.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The layout has one group level: its header sits at index 2, between the page header
            ' and the detail section at index 3, and its footer at index 4.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 6 is the last section position, with the page footer following the report
            ' footer at index 5.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Parameter_UserName() As CrystalDecisions.Shared.IParameterField
        Get
            ' Returns the first parameter field by index, so a change in the order of the .rpt's
            ' parameter fields changes which field this gives back.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
End Class

'''<Summary>
'''A cachable version of the report.
'''</Summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>  _
Public Class CachedMultiple_Day_Report_Lease
    Inherits Component
    Implements ICachedReport
    
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<Summary>
    '''Indicates if the report should be cached.
    '''</Summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' Constant True, and the setter ignores any assignment.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Always False, so logon information is not offered for sharing across cached copies
            ' of this report.
            Return false
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    '''<Summary>
    '''The time before the report expires.
    '''</Summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Returns the library's default timeout, and nothing in this class can replace it.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    '''<Summary>
    '''Creates a new report.
    '''</Summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        ' A fresh report is created per call, so callers never receive the same instance twice
        ' from this method.
        Dim rpt As Multiple_Day_Report_Lease = New Multiple_Day_Report_Lease
        ' The new report is given this wrapper's Site, placing it in the same container.
        rpt.Site = Me.Site
        Return rpt
    End Function
    
    '''<Summary>
    '''Gets a unique string to use as the report cachekey.
    '''</Summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing
        ' The request argument is unused, and the returned key is Nothing for every call.
        Return key
    End Function
    
End Class
