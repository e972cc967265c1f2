' Wraps an embedded Crystal Reports definition as a typed report class and pairs it with a
' component that a report cache can use to create it. Compressor_Report names its .rpt resource
' and exposes seven sections and the first parameter field by fixed position, so these accessors
' follow the layout stored in the .rpt. CachedCompressor_Report answers the ICachedReport
' properties with constants and builds a new Compressor_Report on each CreateReport call. Every
' settable property here ignores assignments, so a read always returns the coded value.
Option Strict Off
Option Explicit On

Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel


Public Class Compressor_Report
    Inherits ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The setter throws away its value, so the engine is always given the same resource name
    ''' whatever is assigned.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "Compressor Report.rpt"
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

    ''' <summary>
    ''' The name is qualified with the WinPumperPal namespace and has to match the name under which
    ''' the .rpt is embedded in the assembly, or the report will not load.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "WinPumperPal.Compressor Report.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The section accessors index ReportDefinition.Sections by position: report header 0, page
    ''' header 1, group header 2, detail 3, group footer 4, report footer 5, page footer 6. Adding
    ''' or reordering sections in the .rpt changes what each accessor returns. The attributes keep
    ''' these accessors out of the property grid and out of designer-generated code.
    ''' </summary>
    <Browsable(False),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    ''' <summary>
    ''' This returns the parameter at position 0, so the report must keep its user-name parameter as
    ''' its first parameter field.
    ''' </summary>
    <Browsable(False),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_UserName() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
End Class


''' <summary>
''' This is the component form of the report for a report cache, and it holds no state of its own.
''' </summary>
<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")>  _
Public Class CachedCompressor_Report
    Inherits Component
    Implements ICachedReport

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Always reports the report as cacheable, and assignments have no effect.
    ''' </summary>
    <Browsable(False)>  _
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always false, so cached instances do not share database logon information, and assignments
    ''' have no effect.
    ''' </summary>
    <Browsable(False)>  _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Uses the library's default timeout, and assignments are ignored.
    ''' </summary>
    <Browsable(False)>  _
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Each call builds a new report instance, and copying Site carries the component's container
    ''' context over to it.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As Compressor_Report = New Compressor_Report
        rpt.Site = Me.Site
        Return rpt
    End Function

    ''' <summary>
    ''' Returns Nothing for every request, so no request-specific cache key is supplied.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function
End Class
