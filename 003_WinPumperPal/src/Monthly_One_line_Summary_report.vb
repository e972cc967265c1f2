' Loads the "Monthly One-line Summary report.rpt" layout embedded in the assembly as a strongly
' typed Crystal Reports document with five sections and one parameter, and pairs it with a caching
' wrapper component. The report class resolves its layout through its two resource name properties
' and reaches its sections and its parameter by position. CachedMonthly_One_line_Summary_report
' builds a new report on each CreateReport call and returns fixed caching settings. Every setter
' in the file discards its value.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class Monthly_One_line_Summary_report
    Inherits ReportClass
    
    Public Sub New()
    End Sub
    
    Public Overrides Property ResourceName() As String
        Get
            ' Returned as a constant, since the setter below does nothing.
            Return "Monthly One-line Summary report.rpt"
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
            ' Equals "WinPumperPal." followed by ResourceName, so renaming the .rpt means updating
            ' both strings together.
            Return "WinPumperPal.Monthly One-line Summary report.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The accessors index ReportDefinition.Sections by position (0 to 4 here), so editing
            ' the section layout of the .rpt changes what each one returns.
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
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    ''' <summary>
    ''' Hidden from designer serialization and the property grid, like the section accessors.
    ''' </summary>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden),  _
     Browsable(false)>  _
    Public ReadOnly Property Parameter_UserName() As CrystalDecisions.Shared.IParameterField
        Get
            ' Takes the first parameter field by position, so this index must be kept in step if
            ' the .rpt's parameter fields are reordered.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
End Class

'''<Summary>
'''A cachable version of the report.
'''</Summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>  _
Public Class CachedMonthly_One_line_Summary_report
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
            ' Always True, and assignments are ignored.
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Logon information is never marked shareable for this report, and the empty setter
            ' keeps it that way.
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
            ' Uses the library default timeout, and assignments to this property are discarded.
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
        ' Each call returns a separate report instance rather than a shared one.
        Dim rpt As Monthly_One_line_Summary_report = New Monthly_One_line_Summary_report
        ' The new report takes on this component's Site, so both sit in the same container.
        rpt.Site = Me.Site
        Return rpt
    End Function
    
    '''<Summary>
    '''Gets a unique string to use as the report cachekey.
    '''</Summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing
        ' The request is never consulted, and Nothing is always returned as the key.
        Return key
    End Function
    
End Class
