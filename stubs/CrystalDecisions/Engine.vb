' Stand-in for CrystalDecisions.CrystalReports.Engine of Crystal Reports for .NET. There is no report
' renderer: a report shows as plain text - its name, record selection formula and formula values, then
' the rows of each table of the data given to SetDataSource. Load needs the report file to exist and
' reads nothing from it; the report is named after the file.

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private m_FileName As String = ""
        Private m_DataSource As Object
        Private ReadOnly m_DataDefinition As New DataDefinition
        Private ReadOnly m_ReportDefinition As New ReportDefinition
        Private ReadOnly m_ExportOptions As New Global.CrystalDecisions.Shared.ExportOptions

        ''' <summary>Raised by Refresh, so that the viewers showing this report show it again.</summary>
        Friend Event Refreshed As EventHandler

        ''' <summary>Shown with the report; the rows are shown as given.</summary>
        Public Property RecordSelectionFormula As String = ""

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                Return m_DataDefinition
            End Get
        End Property

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return m_ReportDefinition
            End Get
        End Property

        Public ReadOnly Property ExportOptions As Global.CrystalDecisions.Shared.ExportOptions
            Get
                Return m_ExportOptions
            End Get
        End Property

        Public Sub Load(ByVal filename As String)
            If Not File.Exists(LocalPath(filename)) Then Throw New FileNotFoundException("Load report failed.", filename)
            m_FileName = filename
        End Sub

        ''' <summary>A DataSet or a DataTable.</summary>
        Public Sub SetDataSource(ByVal dataSet As Object)
            m_DataSource = dataSet
        End Sub

        ''' <summary>Forgets the loaded report and its data; Load may be called again.</summary>
        Public Sub Close()
            m_FileName = ""
            m_DataSource = Nothing
        End Sub

        Public Sub Refresh()
            RaiseEvent Refreshed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Writes the report text to ExportOptions' disk file, whatever format is asked for.</summary>
        Public Sub Export()
            Dim dfdo As Global.CrystalDecisions.Shared.DiskFileDestinationOptions = TryCast(m_ExportOptions.DestinationOptions, Global.CrystalDecisions.Shared.DiskFileDestinationOptions)
            If m_ExportOptions.ExportDestinationType <> Global.CrystalDecisions.Shared.ExportDestinationType.DiskFile OrElse dfdo Is Nothing OrElse String.IsNullOrEmpty(dfdo.DiskFileName) Then
                Throw New InvalidOperationException("Export needs a disk file destination.")
            End If
            File.WriteAllText(LocalPath(dfdo.DiskFileName), Render())
        End Sub

        Friend Overridable Function ReportName() As String
            Return Path.GetFileNameWithoutExtension(LocalPath(m_FileName))
        End Function

        ''' <summary>The report as text: name, selection formula, formulas, then each table's rows in columns.</summary>
        Friend Function Render() As String
            Dim sb As New StringBuilder
            Dim sName As String = ReportName()
            sb.Append(sName).Append(vbCrLf).Append(New String("="c, Math.Max(sName.Length, 1))).Append(vbCrLf)
            If Not String.IsNullOrEmpty(RecordSelectionFormula) Then sb.Append("Record selection: ").Append(RecordSelectionFormula).Append(vbCrLf)
            For Each f As FormulaFieldDefinition In m_DataDefinition.FormulaFields.Items
                sb.Append(f.Name).Append(" = ").Append(f.Text).Append(vbCrLf)
            Next
            Dim tables As New List(Of DataTable)
            If TypeOf m_DataSource Is DataSet Then
                For Each dt As DataTable In CType(m_DataSource, DataSet).Tables
                    If dt.Rows.Count > 0 Then tables.Add(dt)
                Next
            ElseIf TypeOf m_DataSource Is DataTable Then
                tables.Add(CType(m_DataSource, DataTable))
            End If
            If tables.Count = 0 Then sb.Append(vbCrLf).Append("No data.").Append(vbCrLf)
            For Each dt As DataTable In tables
                sb.Append(vbCrLf).Append(dt.TableName).Append(" (").Append(dt.Rows.Count).Append(" rows)").Append(vbCrLf)
                Dim cells(dt.Rows.Count, dt.Columns.Count - 1) As String
                Dim widths(dt.Columns.Count - 1) As Integer
                For c As Integer = 0 To dt.Columns.Count - 1
                    cells(0, c) = dt.Columns(c).ColumnName
                    For r As Integer = 0 To dt.Rows.Count - 1
                        cells(r + 1, c) = FormatValue(dt.Rows(r)(c))
                    Next
                    For r As Integer = 0 To dt.Rows.Count
                        widths(c) = Math.Max(widths(c), cells(r, c).Length)
                    Next
                Next
                For r As Integer = 0 To dt.Rows.Count
                    Dim line As New StringBuilder
                    For c As Integer = 0 To dt.Columns.Count - 1
                        If c > 0 Then line.Append("  ")
                        line.Append(cells(r, c).PadRight(widths(c)))
                    Next
                    sb.Append(line.ToString().TrimEnd()).Append(vbCrLf)
                Next
            Next
            Return sb.ToString()
        End Function

        Private Shared Function FormatValue(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is Date Then
                Dim dtm As Date = CDate(value)
                Return If(dtm.TimeOfDay = TimeSpan.Zero, dtm.ToShortDateString(), dtm.ToString())
            End If
            Return value.ToString().Replace(vbCr, " ").Replace(vbLf, " ")
        End Function

        Friend Shared Function LocalPath(ByVal sPath As String) As String
            If Path.DirectorySeparatorChar = "/"c Then Return sPath.Replace("\"c, "/"c)
            Return sPath
        End Function
    End Class

    ''' <summary>Base of the typed report classes, which name the report they stand for.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

        ''' <summary>
        ''' Only the report's name is taken from ResourceName; nothing is loaded from that resource,
        ''' whereas a typed report class in Crystal Reports loads the report it names.
        ''' </summary>
        Friend Overrides Function ReportName() As String
            Return Path.GetFileNameWithoutExtension(If(ResourceName, ""))
        End Function
    End Class

    Public Class DataDefinition
        Private ReadOnly m_FormulaFields As New FormulaFieldDefinitions
        ''' <summary>
        ''' This list is never filled here, since no report file is read, so it stays empty; in
        ''' Crystal Reports ParameterFields holds the parameter fields that the loaded report
        ''' defines.
        ''' </summary>
        Private ReadOnly m_ParameterFields As New List(Of Global.CrystalDecisions.Shared.IParameterField)

        Public ReadOnly Property FormulaFields As FormulaFieldDefinitions
            Get
                Return m_FormulaFields
            End Get
        End Property

        Public ReadOnly Property ParameterFields As List(Of Global.CrystalDecisions.Shared.IParameterField)
            Get
                Return m_ParameterFields
            End Get
        End Property
    End Class

    ''' <summary>The report's formulas by name; a formula is made when its name is first used.</summary>
    Public Class FormulaFieldDefinitions
        Friend ReadOnly Items As New List(Of FormulaFieldDefinition)

        Default Public ReadOnly Property Item(ByVal name As String) As FormulaFieldDefinition
            Get
                For Each f As FormulaFieldDefinition In Items
                    If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return f
                Next
                Dim fNew As New FormulaFieldDefinition(name)
                Items.Add(fNew)
                Return fNew
            End Get
        End Property
    End Class

    Public Class FormulaFieldDefinition
        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub
        Public ReadOnly Property Name As String
        Public Property Text As String = ""
    End Class

    Public Class ReportDefinition
        ''' <summary>
        ''' No section is ever added here, because Load reads nothing from the report file, so
        ''' Sections stays empty; in Crystal Reports it lists the sections of the loaded report.
        ''' </summary>
        Private ReadOnly m_Sections As New List(Of Section)

        Public ReadOnly Property Sections As List(Of Section)
            Get
                Return m_Sections
            End Get
        End Property
    End Class

    Public Class Section
    End Class

End Namespace
