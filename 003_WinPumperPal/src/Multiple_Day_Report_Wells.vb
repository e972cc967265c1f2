' Loads the "Multiple Day Report Wells.rpt" layout embedded in the assembly as a strongly typed
' Crystal Reports document, and supplies a component through which report-source caching obtains
' instances. The report class locates its layout by resource name and exposes seven sections and
' one parameter field through fixed positional lookups. CachedMultiple_Day_Report_Wells builds a
' new report on each CreateReport call, passing its Site along, and answers the cache settings
' with constants. All setters here are empty, so assignments never take effect.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class Multiple_Day_Report_Wells
    Inherits ReportClass
    
    Public Sub New()
    End Sub
    
    Public Overrides Property ResourceName() As String
        Get
            ' A constant, because the setter below discards whatever is assigned.
            Return "Multiple Day Report Wells.rpt"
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
            ' Formed as "WinPumperPal." followed by ResourceName; neither value derives from the
            ' other, so both need editing if the .rpt is renamed.
            Return "WinPumperPal.Multiple Day Report Wells.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Not serialized by the designer and not shown in the property grid, so it is reached only
    ''' from code.
    ''' </summary>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Each accessor reads a fixed index of ReportDefinition.Sections, so adding or moving
            ' a section in the .rpt changes what all the later accessors return.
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
            ' The single group level wraps the detail section: header at index 2, detail at 3,
            ' footer at 4.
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
            ' The page footer is the last position, index 6, after the report footer at index 5.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Parameter_UserName() As CrystalDecisions.Shared.IParameterField
        Get
            ' The parameter is chosen by position 0 rather than by name, so it depends on the
            ' parameter order in the .rpt.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
End Class

'''<Summary>
'''A cachable version of the report.
'''</Summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>  _
Public Class CachedMultiple_Day_Report_Wells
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
            ' Constant True; the setter does nothing.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Always False, so logon details are not declared shareable between cached instances.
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
            ' Uses the library's default timeout, and any assignment is discarded.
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
        ' Every call yields its own new report object.
        Dim rpt As Multiple_Day_Report_Wells = New Multiple_Day_Report_Wells
        ' Giving the report this component's Site keeps it in the same container as the wrapper.
        rpt.Site = Me.Site
        Return rpt
    End Function
    
    '''<Summary>
    '''Gets a unique string to use as the report cachekey.
    '''</Summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing
        ' Nothing is returned whatever the request holds, since the request is never read.
        Return key
    End Function
    
End Class
