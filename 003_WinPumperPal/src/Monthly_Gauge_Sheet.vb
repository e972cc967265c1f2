' Loads the "Monthly Gauge Sheet.rpt" layout embedded in the assembly as a strongly typed Crystal
' Reports document, and pairs it with a component that report-source caching can use to produce
' instances. Monthly_Gauge_Sheet names its embedded resource and exposes its eleven sections by
' fixed position in ReportDefinition.Sections. CachedMonthly_Gauge_Sheet creates a new
' Monthly_Gauge_Sheet on each CreateReport call, passes along its own Site, and answers every
' caching question with a constant. Every property setter in both classes ignores the assigned
' value, so none of these settings can be changed at run time.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class Monthly_Gauge_Sheet
    Inherits ReportClass
    
    Public Sub New()
    End Sub
    
    Public Overrides Property ResourceName() As String
        Get
            ' The setter below is empty, so assigning ResourceName has no effect and this name is
            ' always returned.
            Return "Monthly Gauge Sheet.rpt"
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
            ' This is ResourceName prefixed with "WinPumperPal.", and neither string is built from
            ' the other, so renaming the .rpt means changing both values together.
            Return "WinPumperPal.Monthly Gauge Sheet.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden serialization and Browsable(False) keep this accessor out of designer-generated code
    ''' and the property grid, so it is reached only from code.
    ''' </summary>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are looked up by position, not by name, so inserting, removing or
            ' reordering sections in the .rpt layout shifts what every accessor below returns.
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
    Public ReadOnly Property GroupHeaderSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The number in the name does not follow the position: GroupHeaderSection4 is at index
            ' 2, ahead of GroupHeaderSection1 at index 3 and GroupHeaderSection3 at index 4, so go
            ' by the index when picking a group header to change.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property GroupHeaderSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property GroupFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 10 is the last position used, with the page footer placed after the report
            ' footer at index 9.
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property
    
End Class

'''<Summary>
'''A cachable version of the report.
'''</Summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>  _
Public Class CachedMonthly_Gauge_Sheet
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
            ' Constant True with an ignored setter, so this wrapper always reports the report as
            ' cacheable.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Always False, so database logon information is never declared shareable for this
            ' report.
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
            ' Uses the library's default timeout constant rather than a per-report value, and the
            ' setter discards any override.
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
        ' A new report object is built on every call, so documents handed out by this wrapper
        ' share no state.
        Dim rpt As Monthly_Gauge_Sheet = New Monthly_Gauge_Sheet
        ' Copying Site gives the new report the same component site as this wrapper.
        rpt.Site = Me.Site
        Return rpt
    End Function
    
    '''<Summary>
    '''Gets a unique string to use as the report cachekey.
    '''</Summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing
        ' The key is always Nothing and the request argument is never read, so the key does not
        ' vary with the request.
        Return key
    End Function
    
End Class
