' Stands in for DevExpress.XtraGrid.Columns and the grid's summary items (DevExpress WinForms): the columns
' of a grid view (bound by FieldName, placed by VisibleIndex) and the footer summaries they compute.
Imports System.Globalization
Imports DevExpress.Utils

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' ColumnSortMode here has only Default and DisplayText, while DevExpress's enum also has Value
    ''' and Custom.
    ''' </summary>
    Public Enum ColumnSortMode
        [Default]
        DisplayText
    End Enum

    ''' <summary>A summary of the rows of a grid (a sum) shown with a .NET format ({0} is the value).</summary>
    Public Class GridSummaryItem
        Private ReadOnly m_FieldName As String
        Private ReadOnly m_DisplayFormat As String
        Friend Column As DevExpress.XtraGrid.Columns.GridColumn

        ''' <summary>
        ''' summaryType is ignored, so SummaryValue always asks the view for a sum. DevExpress also
        ''' computes Count, Min, Max, Average and the other kinds that SummaryItemType names.
        ''' </summary>
        Public Sub New(ByVal summaryType As DevExpress.Data.SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            m_FieldName = If(fieldName, "")
            m_DisplayFormat = If(displayFormat, "")
        End Sub

        ''' <summary>The summary over the rows the grid shows now (Nothing when it is not in a bound grid).</summary>
        Friend ReadOnly Property SummaryValue() As Object
            Get
                If Column Is Nothing OrElse Column.View Is Nothing Then Return Nothing
                Dim field As String = If(m_FieldName.Length > 0, m_FieldName, Column.FieldName)
                Return Column.View.ComputeSum(field)
            End Get
        End Property

        ''' <summary>The summary as the footer shows it.</summary>
        Friend Function GetDisplayText() As String
            Dim value As Object = SummaryValue
            If m_DisplayFormat.Length = 0 Then Return If(value Is Nothing, "", value.ToString())
            Try
                Return String.Format(CultureInfo.CurrentCulture, m_DisplayFormat, value)
            Catch ex As FormatException
                Return m_DisplayFormat
            End Try
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New(ByVal summaryType As DevExpress.Data.SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    ''' <summary>The summaries of one column.</summary>
    Public Class GridColumnSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)

        Private ReadOnly m_Column As DevExpress.XtraGrid.Columns.GridColumn

        Friend Sub New(ByVal column As DevExpress.XtraGrid.Columns.GridColumn)
            m_Column = column
        End Sub

        Public Sub AddRange(ByVal items() As GridSummaryItem)
            For Each item As GridSummaryItem In items
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridSummaryItem)
            item.Column = m_Column
            MyBase.InsertItem(index, item)
            m_Column.OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            m_Column.OnChanged()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    ''' <summary>
    ''' FixedStyle here lacks Right, which DevExpress has for columns kept at the grid's right edge.
    ''' </summary>
    Public Enum FixedStyle
        None
        Left
    End Enum

    ''' <summary>What the user may do with a column.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class OptionsColumn
        Private ReadOnly m_Owner As GridColumn
        Private m_AllowEdit As Boolean = True
        Private m_AllowFocus As Boolean = True
        Private m_AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Private m_AllowSort As DefaultBoolean = DefaultBoolean.Default
        Private m_FixedWidth As Boolean
        Private m_ReadOnly As Boolean

        Friend Sub New(ByVal owner As GridColumn)
            m_Owner = owner
        End Sub

        Public Property AllowEdit() As Boolean
            Get
                Return m_AllowEdit
            End Get
            Set(ByVal value As Boolean)
                m_AllowEdit = value
                m_Owner.OnChanged()
            End Set
        End Property

        Public Property AllowFocus() As Boolean
            Get
                Return m_AllowFocus
            End Get
            Set(ByVal value As Boolean)
                m_AllowFocus = value
                m_Owner.OnChanged()
            End Set
        End Property

        Public Property AllowGroup() As DefaultBoolean
            Get
                Return m_AllowGroup
            End Get
            Set(ByVal value As DefaultBoolean)
                m_AllowGroup = value
            End Set
        End Property

        Public Property AllowSort() As DefaultBoolean
            Get
                Return m_AllowSort
            End Get
            Set(ByVal value As DefaultBoolean)
                m_AllowSort = value
                m_Owner.OnChanged()
            End Set
        End Property

        Public Property FixedWidth() As Boolean
            Get
                Return m_FixedWidth
            End Get
            Set(ByVal value As Boolean)
                m_FixedWidth = value
                m_Owner.OnChanged()
            End Set
        End Property

        Public Property [ReadOnly]() As Boolean
            Get
                Return m_ReadOnly
            End Get
            Set(ByVal value As Boolean)
                m_ReadOnly = value
                m_Owner.OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A column of a grid view: shows the field FieldName under Caption. VisibleIndex is its place among the
    ''' visible columns (-1 hidden); setting it moves the column there and shifts the others.
    ''' </summary>
    Public Class GridColumn
        Private m_Name As String = ""
        Private m_FieldName As String = ""
        Private m_Caption As String = ""
        Private m_Width As Integer = 75
        Private m_RawVisibleIndex As Integer = -1
        Private m_Tag As Object
        Private m_Fixed As FixedStyle = FixedStyle.None
        Private m_SortMode As ColumnSortMode = ColumnSortMode.Default
        Private m_SortOrder As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.None
        Private m_GroupIndex As Integer = -1
        Private m_ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Private ReadOnly m_DisplayFormat As New FormatInfo()
        Private ReadOnly m_GroupFormat As New FormatInfo()
        Private ReadOnly m_AppearanceCell As New AppearanceObject()
        Private ReadOnly m_OptionsColumn As OptionsColumn
        Private ReadOnly m_Summary As GridColumnSummaryItemCollection

        Friend View As DevExpress.XtraGrid.Views.Grid.GridView
        Friend GridViewColumn As DataGridViewColumn

        Public Sub New()
            m_OptionsColumn = New OptionsColumn(Me)
            m_Summary = New GridColumnSummaryItemCollection(Me)
            AddHandler m_DisplayFormat.Changed, AddressOf OnPartChanged
            AddHandler m_AppearanceCell.Changed, AddressOf OnPartChanged
        End Sub

        Public Property Name() As String
            Get
                Return m_Name
            End Get
            Set(ByVal value As String)
                m_Name = If(value, "")
            End Set
        End Property

        Public Property FieldName() As String
            Get
                Return m_FieldName
            End Get
            Set(ByVal value As String)
                m_FieldName = If(value, "")
                If View IsNot Nothing Then View.OnColumnBindingChanged()
            End Set
        End Property

        Public Property Caption() As String
            Get
                Return m_Caption
            End Get
            Set(ByVal value As String)
                m_Caption = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Width() As Integer
            Get
                If GridViewColumn IsNot Nothing Then Return GridViewColumn.Width
                Return m_Width
            End Get
            Set(ByVal value As Integer)
                m_Width = value
                OnChanged()
            End Set
        End Property

        Friend ReadOnly Property DesignWidth() As Integer
            Get
                Return m_Width
            End Get
        End Property

        Public Property Visible() As Boolean
            Get
                Return VisibleIndex >= 0
            End Get
            Set(ByVal value As Boolean)
                If value = Visible Then Return
                ' Shown again, a column goes after the visible ones.
                VisibleIndex = If(value, Integer.MaxValue, -1)
            End Set
        End Property

        Public Property VisibleIndex() As Integer
            Get
                If View IsNot Nothing AndAlso Not View.IsLoadingColumns Then Return View.VisibleColumnIndex(Me)
                Return If(m_RawVisibleIndex = Integer.MaxValue, 0, m_RawVisibleIndex)
            End Get
            Set(ByVal value As Integer)
                If value < -1 Then value = -1
                If View IsNot Nothing AndAlso Not View.IsLoadingColumns Then
                    View.MoveColumn(Me, value)
                Else
                    m_RawVisibleIndex = value
                End If
            End Set
        End Property

        ''' <summary>The VisibleIndex given while the view was loading (sorted out when it ends).</summary>
        Friend Property RawVisibleIndex() As Integer
            Get
                Return m_RawVisibleIndex
            End Get
            Set(ByVal value As Integer)
                m_RawVisibleIndex = value
            End Set
        End Property

        ''' <summary>The place of the column in its view's Columns.</summary>
        Public ReadOnly Property AbsoluteIndex() As Integer
            Get
                If View Is Nothing Then Return -1
                Return View.Columns.IndexOf(Me)
            End Get
        End Property

        Public Property Tag() As Object
            Get
                Return m_Tag
            End Get
            Set(ByVal value As Object)
                m_Tag = value
            End Set
        End Property

        Public Property Fixed() As FixedStyle
            Get
                Return m_Fixed
            End Get
            Set(ByVal value As FixedStyle)
                ' Fixed is only stored and no view is told of it, so a Left column is not pinned
                ' as in DevExpress, where it stays at the left edge while the grid scrolls
                ' sideways.
                m_Fixed = value
            End Set
        End Property

        Public Property SortMode() As ColumnSortMode
            Get
                Return m_SortMode
            End Get
            Set(ByVal value As ColumnSortMode)
                m_SortMode = value
            End Set
        End Property

        Public Property SortOrder() As DevExpress.Data.ColumnSortOrder
            Get
                Return m_SortOrder
            End Get
            Set(ByVal value As DevExpress.Data.ColumnSortOrder)
                If m_SortOrder = value Then Return
                m_SortOrder = value
                If View IsNot Nothing Then View.OnColumnSortChanged(Me)
            End Set
        End Property

        ''' <summary>The place of the column among the grouping columns (-1 when not grouped).</summary>
        Public Property GroupIndex() As Integer
            Get
                Return m_GroupIndex
            End Get
            Set(ByVal value As Integer)
                If value < -1 Then value = -1
                If m_GroupIndex = value Then Return
                m_GroupIndex = value
                If View IsNot Nothing Then View.OnColumnSortChanged(Me)
            End Set
        End Property

        Friend Sub SetSortQuiet(ByVal order As DevExpress.Data.ColumnSortOrder, ByVal groupIndex As Integer)
            m_SortOrder = order
            m_GroupIndex = groupIndex
        End Sub

        ''' <summary>The editor settings used to edit the column's cells (their ParseEditValue applies).</summary>
        Public Property ColumnEdit() As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return m_ColumnEdit
            End Get
            Set(ByVal value As DevExpress.XtraEditors.Repository.RepositoryItem)
                m_ColumnEdit = value
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property DisplayFormat() As FormatInfo
            Get
                Return m_DisplayFormat
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property GroupFormat() As FormatInfo
            Get
                Return m_GroupFormat
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property AppearanceCell() As AppearanceObject
            Get
                Return m_AppearanceCell
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property OptionsColumn() As OptionsColumn
            Get
                Return m_OptionsColumn
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Summary() As GridColumnSummaryItemCollection
            Get
                Return m_Summary
            End Get
        End Property

        Friend Sub OnChanged()
            If View IsNot Nothing Then View.OnColumnChanged(Me)
        End Sub

        Private Sub OnPartChanged(ByVal sender As Object, ByVal e As EventArgs)
            OnChanged()
        End Sub
    End Class

    ''' <summary>The columns of a view; a text index finds a column by its FieldName.</summary>
    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly m_View As DevExpress.XtraGrid.Views.Grid.GridView

        Friend Sub New(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView)
            m_View = view
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Friend Function ColumnByFieldName(ByVal fieldName As String) As GridColumn
            For Each c As GridColumn In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Friend Function ColumnByName(ByVal name As String) As GridColumn
            For Each c As GridColumn In Me
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Sub AddRange(ByVal columns() As GridColumn)
            For Each c As GridColumn In columns
                Add(c)
            Next
        End Sub

        ''' <summary>Adds a visible column for a field.</summary>
        Friend Function AddField(ByVal fieldName As String) As GridColumn
            Dim c As New GridColumn()
            c.FieldName = fieldName
            c.Caption = fieldName
            c.Name = "col" & fieldName
            Add(c)
            ' The new column is made visible here. In DevExpress, AddField leaves the column
            ' hidden, and AddVisible is the method that shows it.
            c.Visible = True
            Return c
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            MyBase.InsertItem(index, item)
            m_View.OnColumnAdded(item)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim item As GridColumn = Me(index)
            MyBase.RemoveItem(index)
            m_View.OnColumnRemoved(item)
        End Sub

        Protected Overrides Sub ClearItems()
            Dim items As New List(Of GridColumn)(Me)
            MyBase.ClearItems()
            For Each item As GridColumn In items
                m_View.OnColumnRemoved(item)
            Next
        End Sub
    End Class

End Namespace
