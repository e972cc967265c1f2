' Stands in for DevExpress.XtraGrid (DevExpress WinForms): GridControl over a
' System.Windows.Forms.DataGridView with a footer strip for column summaries, and GridView, which lays out
' the grid's columns, formats and colours its cells and raises the DevExpress grid events. A row handle is
' the row's index in the grid's list.
Imports System.Globalization
Imports System.Xml
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraEditors

    ''' <summary>The grid's record navigator; the grid does not show it.</summary>
    Public Class ControlNavigator
        Inherits Control
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>The views of a grid.</summary>
    Public Class ViewRepositoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)

        Public Sub AddRange(ByVal views() As BaseView)
            For Each v As BaseView In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A data grid: DataSource (and DataMember) give the rows, MainView (a GridView) the columns and events.
    ''' </summary>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        ''' <summary>The handle of no row.</summary>
        Friend Const InvalidRowHandle As Integer = -2147483648

        Private ReadOnly m_Grid As New DataGridView()
        Private ReadOnly m_Footer As New Panel()
        Private ReadOnly m_Views As New ViewRepositoryCollection()
        Private ReadOnly m_RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        ''' <summary>
        ''' The look-and-feel settings are kept but never applied to the DataGridView, unlike
        ''' DevExpress, where they choose the skin the grid is painted with.
        ''' </summary>
        Private ReadOnly m_LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Private ReadOnly m_Navigator As New DevExpress.XtraEditors.ControlNavigator()
        Private m_DataSource As Object
        Private m_DataMember As String = ""
        Private m_MainView As BaseView
        Private m_InitCount As Integer
        Private m_BindingContext As BindingContext

        Public Sub New()
            m_Grid.Dock = DockStyle.Fill
            m_Grid.AutoGenerateColumns = False
            m_Grid.AllowUserToAddRows = False
            m_Grid.AllowUserToDeleteRows = False
            m_Grid.AllowUserToResizeRows = False
            m_Grid.MultiSelect = False
            m_Grid.RowHeadersWidth = 24
            m_Grid.BackgroundColor = SystemColors.Window
            m_Footer.Dock = DockStyle.Bottom
            m_Footer.Height = 22
            m_Footer.Visible = False
            m_Footer.BorderStyle = BorderStyle.FixedSingle
            ' The fill control goes in first so that the footer docks below it.
            Controls.Add(m_Grid)
            Controls.Add(m_Footer)
            AddHandler m_Footer.Paint, AddressOf OnFooterPaint
            AddHandler m_Grid.Scroll, AddressOf OnGridLayoutChanged
            AddHandler m_Grid.ColumnWidthChanged, AddressOf OnGridLayoutChanged
            AddHandler m_Grid.ColumnDisplayIndexChanged, AddressOf OnGridLayoutChanged
            AddHandler m_Grid.DataBindingComplete, AddressOf OnGridLayoutChanged
            AddHandler m_Grid.CellFormatting, AddressOf OnCellFormatting
            AddHandler m_Grid.CellValueChanged, AddressOf OnCellValueChanged
            AddHandler m_Grid.CurrentCellChanged, AddressOf OnCurrentCellChanged
            AddHandler m_Grid.RowLeave, AddressOf OnRowLeave
            AddHandler m_Grid.UserAddedRow, AddressOf OnUserAddedRow
            AddHandler m_Grid.DataError, AddressOf OnDataError
        End Sub

        ''' <summary>
        ''' The grid binds through its form's BindingContext (a UserControl would make its own), so that the
        ''' grid's current row is the one the form's other bound controls show.
        ''' </summary>
        <Browsable(False)>
        Public Overrides Property BindingContext() As BindingContext
            Get
                If m_BindingContext IsNot Nothing Then Return m_BindingContext
                If Parent Is Nothing Then Return Nothing
                Return Parent.BindingContext
            End Get
            Set(ByVal value As BindingContext)
                If m_BindingContext Is value Then Return
                m_BindingContext = value
                OnBindingContextChanged(EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The DataGridView that shows the rows.</summary>
        Friend ReadOnly Property InnerGrid() As DataGridView
            Get
                Return m_Grid
            End Get
        End Property

        Friend ReadOnly Property Footer() As Panel
            Get
                Return m_Footer
            End Get
        End Property

        <AttributeProvider(GetType(IListSource)), DefaultValue(CType(Nothing, Object))>
        Public Property DataSource() As Object
            Get
                Return m_DataSource
            End Get
            Set(ByVal value As Object)
                m_DataSource = value
                Bind()
            End Set
        End Property

        <DefaultValue("")>
        Public Property DataMember() As String
            Get
                Return m_DataMember
            End Get
            Set(ByVal value As String)
                m_DataMember = If(value, "")
                Bind()
            End Set
        End Property

        Public Property MainView() As BaseView
            Get
                Return m_MainView
            End Get
            Set(ByVal value As BaseView)
                If m_MainView Is value Then Return
                m_MainView = value
                If value IsNot Nothing Then
                    If Not m_Views.Contains(value) Then m_Views.Add(value)
                    value.GridControl = Me
                End If
                Bind()
            End Set
        End Property

        ''' <summary>The grid's views (MainView among them).</summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ViewCollection() As ViewRepositoryCollection
            Get
                Return m_Views
            End Get
        End Property

        <Browsable(False)>
        Public ReadOnly Property Views() As ViewRepositoryCollection
            Get
                Return m_Views
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property RepositoryItems() As DevExpress.XtraEditors.Repository.RepositoryItemCollection
            Get
                Return m_RepositoryItems
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property LookAndFeel() As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return m_LookAndFeel
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property EmbeddedNavigator() As DevExpress.XtraEditors.ControlNavigator
            Get
                Return m_Navigator
            End Get
        End Property

        Public Shadows Property TabStop() As Boolean
            Get
                Return MyBase.TabStop
            End Get
            Set(ByVal value As Boolean)
                MyBase.TabStop = value
                m_Grid.TabStop = value
            End Set
        End Property

        ''' <summary>Binds the grid now (columns built, rows loaded) instead of when it is first shown.</summary>
        Public Sub ForceInitialize()
            m_InitCount = 0
            Bind()
            Dim view As GridView = TryCast(m_MainView, GridView)
            If view IsNot Nothing Then view.MarkInitialized()
        End Sub

        ''' <summary>Reads the data source again (after rows were added or removed outside the grid).</summary>
        Public Sub RefreshDataSource()
            Dim cm As CurrencyManager = GetCurrencyManager()
            If cm IsNot Nothing Then cm.Refresh()
            m_Grid.Invalidate()
            m_Footer.Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_InitCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If m_InitCount > 0 Then m_InitCount -= 1
            Bind()
        End Sub

        ''' <summary>Hands the data source to the DataGridView and lets the main view build the columns.</summary>
        Private Sub Bind()
            If m_InitCount > 0 Then Return
            Dim view As GridView = TryCast(m_MainView, GridView)
            If view IsNot Nothing Then view.BuildColumns()
            If m_Grid.DataSource IsNot m_DataSource OrElse m_Grid.DataMember <> BoundMember() Then
                m_Grid.DataMember = ""
                m_Grid.DataSource = m_DataSource
                m_Grid.DataMember = BoundMember()
            End If
            If view IsNot Nothing Then
                view.ApplyOptions()
                view.HookList()
            End If
        End Sub

        ''' <summary>The currency manager of the rows the grid shows, Nothing while it has no data.</summary>
        Friend Function GetCurrencyManager() As CurrencyManager
            If m_DataSource Is Nothing Then Return Nothing
            Dim provider As ICurrencyManagerProvider = TryCast(m_DataSource, ICurrencyManagerProvider)
            If provider IsNot Nothing AndAlso BoundMember().Length = 0 Then Return provider.CurrencyManager
            Dim bc As BindingContext = m_Grid.BindingContext
            If bc Is Nothing Then bc = BindingContext
            If bc Is Nothing Then Return Nothing
            Try
                Return TryCast(bc(m_DataSource, BoundMember()), CurrencyManager)
            Catch ex As ArgumentException
                Return Nothing
            End Try
        End Function

        ''' <summary>The rows the grid shows, in its order.</summary>
        Friend Function GetList() As IList
            Dim cm As CurrencyManager = GetCurrencyManager()
            If cm IsNot Nothing Then Return cm.List
            If m_DataSource Is Nothing Then Return Nothing
            Return TryCast(ListBindingHelper.GetList(m_DataSource, BoundMember()), IList)
        End Function

        ''' <summary>
        ''' The data member the rows come from: a member the data source doesn't have (a table given
        ''' as the source itself, its designer's member left set) shows the source's own rows.
        ''' </summary>
        Private Function BoundMember() As String
            If m_DataMember.Length = 0 OrElse m_DataSource Is Nothing Then Return m_DataMember
            If ListBindingHelper.GetListItemProperties(m_DataSource).Find(m_DataMember, True) Is Nothing Then Return ""
            Return m_DataMember
        End Function

        Private ReadOnly Property View() As GridView
            Get
                Return TryCast(m_MainView, GridView)
            End Get
        End Property

        Private Sub OnGridLayoutChanged(ByVal sender As Object, ByVal e As EventArgs)
            If m_Footer.Visible Then m_Footer.Invalidate()
        End Sub

        Private Sub OnFooterPaint(ByVal sender As Object, ByVal e As PaintEventArgs)
            If View IsNot Nothing Then View.PaintFooter(e.Graphics, m_Footer.ClientRectangle)
        End Sub

        Private Sub OnCellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            If View IsNot Nothing Then View.FormatCell(e)
        End Sub

        Private Sub OnCellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If View IsNot Nothing Then View.OnGridCellValueChanged(e)
            If m_Footer.Visible Then m_Footer.Invalidate()
        End Sub

        Private Sub OnCurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            If View IsNot Nothing Then View.OnGridCurrentCellChanged()
        End Sub

        Private Sub OnRowLeave(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If View IsNot Nothing Then View.OnGridRowLeave(e)
        End Sub

        Private Sub OnUserAddedRow(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs)
            If View IsNot Nothing Then View.OnGridUserAddedRow(e)
        End Sub

        ''' <summary>A value the cell cannot take: the message is shown and the cell stays in edit.</summary>
        Private Sub OnDataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            If e.Exception IsNot Nothing AndAlso (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
                MessageBox.Show(FindForm(), e.Exception.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                e.Cancel = True
            End If
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>Arguments of FocusedRowChanged.</summary>
    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Private ReadOnly m_Prev As Integer
        Private ReadOnly m_Focused As Integer

        Public Sub New(ByVal prevFocusedRowHandle As Integer, ByVal focusedRowHandle As Integer)
            m_Prev = prevFocusedRowHandle
            m_Focused = focusedRowHandle
        End Sub

        Public ReadOnly Property PrevFocusedRowHandle() As Integer
            Get
                Return m_Prev
            End Get
        End Property

        Public ReadOnly Property FocusedRowHandle() As Integer
            Get
                Return m_Focused
            End Get
        End Property
    End Class

    ''' <summary>Arguments of BeforeLeaveRow: Allow = False keeps the focus on the row.</summary>
    Public Class RowAllowEventArgs
        Inherits EventArgs

        Private ReadOnly m_RowHandle As Integer
        Private m_Allow As Boolean

        Public Sub New(ByVal rowHandle As Integer, ByVal allow As Boolean)
            m_RowHandle = rowHandle
            m_Allow = allow
        End Sub

        Public ReadOnly Property RowHandle() As Integer
            Get
                Return m_RowHandle
            End Get
        End Property

        Public Property Allow() As Boolean
            Get
                Return m_Allow
            End Get
            Set(ByVal value As Boolean)
                m_Allow = value
            End Set
        End Property
    End Class

    ''' <summary>Arguments of CellValueChanged: the row, the column and the new value.</summary>
    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Private ReadOnly m_RowHandle As Integer
        Private ReadOnly m_Column As GridColumn
        Private ReadOnly m_Value As Object

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            m_RowHandle = rowHandle
            m_Column = column
            m_Value = value
        End Sub

        Public ReadOnly Property RowHandle() As Integer
            Get
                Return m_RowHandle
            End Get
        End Property

        Public ReadOnly Property Column() As GridColumn
            Get
                Return m_Column
            End Get
        End Property

        Public ReadOnly Property Value() As Object
            Get
                Return m_Value
            End Get
        End Property
    End Class

    ''' <summary>Arguments of CustomUnboundColumnData: the handler supplies Value for an unbound column.</summary>
    Public Class CustomColumnDataEventArgs
        Inherits EventArgs

        Private ReadOnly m_Column As GridColumn
        Private ReadOnly m_ListSourceRowIndex As Integer
        Private ReadOnly m_IsGetData As Boolean
        Private m_Value As Object

        Public Sub New(ByVal column As GridColumn, ByVal listSourceRowIndex As Integer, ByVal value As Object, ByVal isGetData As Boolean)
            m_Column = column
            m_ListSourceRowIndex = listSourceRowIndex
            m_Value = value
            m_IsGetData = isGetData
        End Sub

        Public ReadOnly Property Column() As GridColumn
            Get
                Return m_Column
            End Get
        End Property

        Public ReadOnly Property ListSourceRowIndex() As Integer
            Get
                Return m_ListSourceRowIndex
            End Get
        End Property

        Public ReadOnly Property IsGetData() As Boolean
            Get
                Return m_IsGetData
            End Get
        End Property


        Public Property Value() As Object
            Get
                Return m_Value
            End Get
            Set(ByVal value As Object)
                m_Value = value
            End Set
        End Property
    End Class

    Public Delegate Sub FocusedRowChangedEventHandler(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)
    Public Delegate Sub RowAllowEventHandler(ByVal sender As Object, ByVal e As RowAllowEventArgs)
    Public Delegate Sub CellValueChangedEventHandler(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)
    Public Delegate Sub CustomColumnDataEventHandler(ByVal sender As Object, ByVal e As CustomColumnDataEventArgs)

    ''' <summary>A view of a grid's data.</summary>
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private m_GridControl As DevExpress.XtraGrid.GridControl
        Private m_Name As String = ""
        Private m_InitCount As Integer

        Public Property GridControl() As DevExpress.XtraGrid.GridControl
            Get
                Return m_GridControl
            End Get
            Set(ByVal value As DevExpress.XtraGrid.GridControl)
                m_GridControl = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return m_Name
            End Get
            Set(ByVal value As String)
                m_Name = If(value, "")
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_InitCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If m_InitCount > 0 Then m_InitCount -= 1
            If m_InitCount = 0 Then OnEndInit()
        End Sub

        Protected ReadOnly Property IsInitializing() As Boolean
            Get
                Return m_InitCount > 0
            End Get
        End Property

        Protected Overridable Sub OnEndInit()
        End Sub

        ''' <summary>Applies a layout saved to an XML file (columns: caption, width, place, sorting).</summary>
        Public MustOverride Sub RestoreLayoutFromXml(ByVal xmlFile As String, ByVal options As OptionsLayoutBase)
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        CellFocus
        RowFullFocus
    End Enum

    ''' <summary>Arguments of RowStyle: the handler sets Appearance to colour the row.</summary>
    Public Class RowStyleEventArgs
        Inherits EventArgs

        Private ReadOnly m_RowHandle As Integer
        Private ReadOnly m_Appearance As AppearanceObject

        Public Sub New(ByVal rowHandle As Integer, ByVal appearance As AppearanceObject)
            m_RowHandle = rowHandle
            m_Appearance = appearance
        End Sub

        Public ReadOnly Property RowHandle() As Integer
            Get
                Return m_RowHandle
            End Get
        End Property

        Public ReadOnly Property Appearance() As AppearanceObject
            Get
                Return m_Appearance
            End Get
        End Property
    End Class

    ''' <summary>Arguments of InitNewRow: the handle of the row just added.</summary>
    Public Class InitNewRowEventArgs
        Inherits EventArgs

        Private ReadOnly m_RowHandle As Integer

        Public Sub New(ByVal rowHandle As Integer)
            m_RowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle() As Integer
            Get
                Return m_RowHandle
            End Get
        End Property
    End Class

    Public Delegate Sub RowStyleEventHandler(ByVal sender As Object, ByVal e As RowStyleEventArgs)
    Public Delegate Sub InitNewRowEventHandler(ByVal sender As Object, ByVal e As InitNewRowEventArgs)

    ''' <summary>The appearances of the parts of a grid view.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridViewAppearances
        Private ReadOnly m_Empty As New AppearanceObject()
        Private ReadOnly m_EvenRow As New AppearanceObject()
        Private ReadOnly m_HeaderPanel As New AppearanceObject()
        Private ReadOnly m_HorzLine As New AppearanceObject()
        Private ReadOnly m_RowSeparator As New AppearanceObject()

        Friend Event Changed As EventHandler

        Public Sub New()
            For Each a As AppearanceObject In New AppearanceObject() {m_Empty, m_EvenRow, m_HeaderPanel, m_HorzLine, m_RowSeparator}
                AddHandler a.Changed, AddressOf OnPartChanged
            Next
        End Sub

        Private Sub OnPartChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Empty() As AppearanceObject
            Get
                Return m_Empty
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property EvenRow() As AppearanceObject
            Get
                Return m_EvenRow
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property HeaderPanel() As AppearanceObject
            Get
                Return m_HeaderPanel
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property HorzLine() As AppearanceObject
            Get
                Return m_HorzLine
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property RowSeparator() As AppearanceObject
            Get
                Return m_RowSeparator
            End Get
        End Property
    End Class

    ''' <summary>Base of the option groups; a change makes the view apply its options again.</summary>
    Public MustInherit Class ViewOptions
        Private ReadOnly m_View As GridView

        Friend Sub New(ByVal view As GridView)
            m_View = view
        End Sub

        Protected Sub OnChanged()
            m_View.ApplyOptions()
        End Sub
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsView
        Inherits ViewOptions

        Private m_ShowFooter As Boolean
        ''' <summary>
        ''' ShowGroupPanel is only stored and no panel is ever shown, unlike DevExpress, which shows
        ''' a group panel above the column headers when this is True.
        ''' </summary>
        Private m_ShowGroupPanel As Boolean = True
        Private m_ColumnAutoWidth As Boolean = True
        Private m_EnableAppearanceEvenRow As Boolean

        Friend Sub New(ByVal view As GridView)
            MyBase.New(view)
        End Sub

        Public Property ShowFooter() As Boolean
            Get
                Return m_ShowFooter
            End Get
            Set(ByVal value As Boolean)
                m_ShowFooter = value
                OnChanged()
            End Set
        End Property

        Public Property ShowGroupPanel() As Boolean
            Get
                Return m_ShowGroupPanel
            End Get
            Set(ByVal value As Boolean)
                m_ShowGroupPanel = value
            End Set
        End Property

        Public Property ColumnAutoWidth() As Boolean
            Get
                Return m_ColumnAutoWidth
            End Get
            Set(ByVal value As Boolean)
                m_ColumnAutoWidth = value
                OnChanged()
            End Set
        End Property

        Public Property EnableAppearanceEvenRow() As Boolean
            Get
                Return m_EnableAppearanceEvenRow
            End Get
            Set(ByVal value As Boolean)
                m_EnableAppearanceEvenRow = value
                OnChanged()
            End Set
        End Property
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsBehavior
        Inherits ViewOptions

        Private m_Editable As Boolean = True
        ''' <summary>
        ''' AllowIncrementalSearch is only stored, so typing in a cell never searches the column,
        ''' unlike DevExpress, which moves focus to the first matching row when this is True.
        ''' </summary>
        Private m_AllowIncrementalSearch As Boolean

        Friend Sub New(ByVal view As GridView)
            MyBase.New(view)
        End Sub

        Public Property Editable() As Boolean
            Get
                Return m_Editable
            End Get
            Set(ByVal value As Boolean)
                m_Editable = value
                OnChanged()
            End Set
        End Property

        Public Property AllowIncrementalSearch() As Boolean
            Get
                Return m_AllowIncrementalSearch
            End Get
            Set(ByVal value As Boolean)
                m_AllowIncrementalSearch = value
            End Set
        End Property
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsCustomization
        Inherits ViewOptions

        ''' <summary>
        ''' AllowFilter is only stored and the headers get no filter buttons, unlike DevExpress,
        ''' where it controls whether the user can filter the rows from the column headers.
        ''' </summary>
        Private m_AllowFilter As Boolean = True
        Private m_AllowSort As Boolean = True

        Friend Sub New(ByVal view As GridView)
            MyBase.New(view)
        End Sub

        Public Property AllowFilter() As Boolean
            Get
                Return m_AllowFilter
            End Get
            Set(ByVal value As Boolean)
                m_AllowFilter = value
            End Set
        End Property

        Public Property AllowSort() As Boolean
            Get
                Return m_AllowSort
            End Get
            Set(ByVal value As Boolean)
                m_AllowSort = value
                OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The table view of a grid: its Columns become the DataGridView's columns (bound by FieldName, shown
    ''' in VisibleIndex order, formatted with DisplayFormat), and its events come from the DataGridView's.
    ''' </summary>
    Public Class GridView
        Inherits BaseView

        Private ReadOnly m_Columns As GridColumnCollection
        Private ReadOnly m_VisibleColumns As New List(Of GridColumn)
        Private ReadOnly m_SortColumns As New List(Of GridColumn)
        Private ReadOnly m_Appearance As New GridViewAppearances()
        Private ReadOnly m_OptionsView As GridOptionsView
        Private ReadOnly m_OptionsBehavior As GridOptionsBehavior
        Private ReadOnly m_OptionsCustomization As GridOptionsCustomization
        Private m_FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus
        Private m_ColumnsLoaded As Boolean
        Private m_Built As Boolean
        Private m_SortUpdate As Integer
        Private m_FocusedRowHandle As Integer = DevExpress.XtraGrid.GridControl.InvalidRowHandle
        Private m_SettingValue As Boolean
        Private m_LayoutPending As Boolean
        Private m_Relayout As Boolean
        Private m_RevertRow As Integer = -1
        Private m_HookedList As IBindingList

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event BeforeLeaveRow As RowAllowEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler
        Public Event RowStyle As RowStyleEventHandler
        Public Event InitNewRow As InitNewRowEventHandler

        Public Sub New()
            m_Columns = New GridColumnCollection(Me)
            m_OptionsView = New GridOptionsView(Me)
            m_OptionsBehavior = New GridOptionsBehavior(Me)
            m_OptionsCustomization = New GridOptionsCustomization(Me)
            AddHandler m_Appearance.Changed, AddressOf OnAppearanceChanged
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Columns() As GridColumnCollection
            Get
                Return m_Columns
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Appearance() As GridViewAppearances
            Get
                Return m_Appearance
            End Get
        End Property

        ''' <summary>The appearances the rows are painted with.</summary>
        <Browsable(False)>
        Public ReadOnly Property PaintAppearance() As GridViewAppearances
            Get
                ' This returns the Appearance object itself, so a change made through
                ' PaintAppearance is kept and applied like one made through Appearance.
                ' DevExpress's PaintAppearance is a separate set computed for painting from
                ' Appearance and the look-and-feel.
                Return m_Appearance
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property OptionsView() As GridOptionsView
            Get
                Return m_OptionsView
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property OptionsBehavior() As GridOptionsBehavior
            Get
                Return m_OptionsBehavior
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property OptionsCustomization() As GridOptionsCustomization
            Get
                Return m_OptionsCustomization
            End Get
        End Property

        Public Property FocusRectStyle() As DrawFocusRectStyle
            Get
                Return m_FocusRectStyle
            End Get
            Set(ByVal value As DrawFocusRectStyle)
                m_FocusRectStyle = value
                ApplyOptions()
            End Set
        End Property

        ''' <summary>The data source of the grid once the view shows it (Nothing before the grid is initialized).</summary>
        <Browsable(False)>
        Public ReadOnly Property DataSource() As Object
            Get
                If Not m_Built OrElse GridControl Is Nothing Then Return Nothing
                Return GridControl.DataSource
            End Get
        End Property

        Private ReadOnly Property Grid() As DataGridView
            Get
                If GridControl Is Nothing OrElse GridControl.MainView IsNot Me Then Return Nothing
                Return GridControl.InnerGrid
            End Get
        End Property

        Private Function GetList() As IList
            If GridControl Is Nothing Then Return Nothing
            Return GridControl.GetList()
        End Function

        ' ---------------------------------------------------------------- columns and their places

        ''' <summary>True while the designer is still setting the columns up (VisibleIndex is only recorded).</summary>
        Friend ReadOnly Property IsLoadingColumns() As Boolean
            Get
                Return IsInitializing OrElse Not m_ColumnsLoaded
            End Get
        End Property

        Friend Sub MarkInitialized()
            If Not m_ColumnsLoaded Then OnEndInit()
        End Sub

        Protected Overrides Sub OnEndInit()
            ' The visible columns are put in the order of the VisibleIndex values the designer gave.
            Dim shown As New List(Of GridColumn)
            For Each c As GridColumn In m_Columns
                If c.RawVisibleIndex >= 0 Then shown.Add(c)
            Next
            Dim ordered = shown.Select(Function(c, i) New With {.Column = c, .Key = c.RawVisibleIndex, .Order = i}).OrderBy(Function(x) x.Key).ThenBy(Function(x) x.Order).Select(Function(x) x.Column).ToList()
            m_VisibleColumns.Clear()
            m_VisibleColumns.AddRange(ordered)
            m_ColumnsLoaded = True
            For Each c As GridColumn In m_Columns
                If c.SortOrder <> DevExpress.Data.ColumnSortOrder.None OrElse c.GroupIndex >= 0 Then
                    If Not m_SortColumns.Contains(c) Then m_SortColumns.Add(c)
                End If
            Next
            If GridControl IsNot Nothing AndAlso GridControl.MainView Is Me Then
                BuildColumns()
                ApplyOptions()
            End If
        End Sub

        Friend Function VisibleColumnIndex(ByVal column As GridColumn) As Integer
            Return m_VisibleColumns.IndexOf(column)
        End Function

        ''' <summary>Moves a column to a place among the visible columns (-1 hides it).</summary>
        Friend Sub MoveColumn(ByVal column As GridColumn, ByVal index As Integer)
            m_VisibleColumns.Remove(column)
            If index >= 0 Then m_VisibleColumns.Insert(Math.Min(index, m_VisibleColumns.Count), column)
            ApplyColumnLayout()
        End Sub

        Friend Sub OnColumnAdded(ByVal column As GridColumn)
            column.View = Me
            If Not IsLoadingColumns AndAlso column.RawVisibleIndex >= 0 Then
                MoveColumn(column, column.RawVisibleIndex)
            End If
            If m_Built Then BuildColumns()
        End Sub

        Friend Sub OnColumnRemoved(ByVal column As GridColumn)
            If Not IsLoadingColumns Then column.RawVisibleIndex = column.VisibleIndex
            m_VisibleColumns.Remove(column)
            m_SortColumns.Remove(column)
            column.View = Nothing
            column.GridViewColumn = Nothing
            If m_Built Then BuildColumns()
        End Sub

        Friend Sub OnColumnBindingChanged()
            If m_Built Then BuildColumns()
        End Sub

        Friend Sub OnColumnChanged(ByVal column As GridColumn)
            If column.GridViewColumn IsNot Nothing Then SetUpGridColumn(column, column.GridViewColumn)
            If GridControl IsNot Nothing Then GridControl.Footer.Invalidate()
        End Sub

        ''' <summary>Creates a visible column for each field of the data (a view with no columns shows all fields).</summary>
        Private Sub PopulateColumns()
            Dim list As IList = GetList()
            If list Is Nothing Then Return
            For Each pd As PropertyDescriptor In ListBindingHelper.GetListItemProperties(list)
                If GetType(IList).IsAssignableFrom(pd.PropertyType) Then Continue For
                m_Columns.AddField(pd.Name)
            Next
        End Sub

        ''' <summary>(Re)creates the DataGridView's columns from Columns.</summary>
        Friend Sub BuildColumns()
            Dim dgv As DataGridView = Grid
            If dgv Is Nothing OrElse IsInitializing Then Return
            If Not m_ColumnsLoaded Then OnEndInit()
            If m_Columns.Count = 0 AndAlso GetList() IsNot Nothing Then
                m_Built = True
                PopulateColumns()
                Return
            End If
            m_Built = True
            Dim props As PropertyDescriptorCollection = Nothing
            Dim list As IList = GetList()
            If list IsNot Nothing Then props = ListBindingHelper.GetListItemProperties(list)
            dgv.Columns.Clear()
            For Each c As GridColumn In m_Columns
                Dim pd As PropertyDescriptor = Nothing
                If props IsNot Nothing AndAlso c.FieldName.Length > 0 Then pd = props.Find(c.FieldName, True)
                Dim dc As DataGridViewColumn
                If pd IsNot Nothing AndAlso (pd.PropertyType Is GetType(Boolean) OrElse pd.PropertyType Is GetType(Boolean?)) Then
                    dc = New DataGridViewCheckBoxColumn()
                Else
                    dc = New DataGridViewTextBoxColumn()
                    dc.CellTemplate = New GridTextCell()
                End If
                dc.Name = If(c.Name.Length > 0, c.Name, c.FieldName)
                ' A column with no field of that name in the data is unbound: CustomUnboundColumnData fills it.
                dc.DataPropertyName = If(pd IsNot Nothing OrElse props Is Nothing, c.FieldName, "")
                dc.Tag = c
                c.GridViewColumn = dc
                SetUpGridColumn(c, dc)
            Next
            ApplyColumnLayout(True)
        End Sub

        Private Sub SetUpGridColumn(ByVal c As GridColumn, ByVal dc As DataGridViewColumn)
            dc.HeaderText = If(c.Caption.Length > 0, c.Caption, c.FieldName)
            If c.DesignWidth > 0 AndAlso dc.Width <> c.DesignWidth Then dc.Width = c.DesignWidth
            dc.ReadOnly = Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly OrElse dc.DataPropertyName.Length = 0
            dc.Resizable = If(c.OptionsColumn.FixedWidth, DataGridViewTriState.False, DataGridViewTriState.NotSet)
            Dim sortable As Boolean = m_OptionsCustomization.AllowSort AndAlso c.OptionsColumn.AllowSort <> DefaultBoolean.False AndAlso dc.DataPropertyName.Length > 0
            dc.SortMode = If(sortable, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
            If Not c.AppearanceCell.BackColor.IsEmpty Then dc.DefaultCellStyle.BackColor = c.AppearanceCell.BackColor
            If Not c.AppearanceCell.ForeColor.IsEmpty Then dc.DefaultCellStyle.ForeColor = c.AppearanceCell.ForeColor
            If c.AppearanceCell.TextOptions.HAlignment <> HorzAlignment.Default Then
                dc.DefaultCellStyle.Alignment = ToCellAlignment(c.AppearanceCell.TextOptions.HAlignment)
            ElseIf c.DisplayFormat.FormatType = FormatType.Numeric Then
                dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End If
        End Sub

        Private Shared Function ToCellAlignment(ByVal a As HorzAlignment) As DataGridViewContentAlignment
            Select Case a
                Case HorzAlignment.Center
                    Return DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far
                    Return DataGridViewContentAlignment.MiddleRight
                Case Else
                    Return DataGridViewContentAlignment.MiddleLeft
            End Select
        End Function

        ''' <summary>
        ''' Shows the visible columns in their order and hides the others. Mono's DataGridView does not
        ''' reorder columns by DisplayIndex, so the columns are put back in the order they are to show in.
        ''' Once the grid is on screen this waits for the next message, so that a run of changes (a lease
        ''' load moves many columns) reorders once.
        ''' </summary>
        Private Sub ApplyColumnLayout(Optional ByVal immediate As Boolean = False)
            If Grid Is Nothing OrElse Not m_Built Then Return
            If immediate OrElse Not GridControl.IsHandleCreated Then
                DoColumnLayout()
            ElseIf Not m_LayoutPending Then
                m_LayoutPending = True
                GridControl.BeginInvoke(New MethodInvoker(AddressOf DoColumnLayout))
            End If
        End Sub

        Private Sub DoColumnLayout()
            m_LayoutPending = False
            Dim dgv As DataGridView = Grid
            If dgv Is Nothing OrElse Not m_Built Then Return
            Dim order As New List(Of DataGridViewColumn)
            For Each c As GridColumn In m_VisibleColumns
                If c.GridViewColumn IsNot Nothing Then order.Add(c.GridViewColumn)
            Next
            For Each c As GridColumn In m_Columns
                If c.GridViewColumn IsNot Nothing AndAlso Not m_VisibleColumns.Contains(c) Then order.Add(c.GridViewColumn)
            Next
            Dim same As Boolean = order.Count = dgv.Columns.Count
            For i As Integer = 0 To order.Count - 1
                If Not same Then Exit For
                same = dgv.Columns(i) Is order(i)
            Next
            If Not same Then
                Dim row As Integer = If(dgv.CurrentCell Is Nothing, -1, dgv.CurrentCell.RowIndex)
                m_Relayout = True
                Try
                    dgv.Columns.Clear()
                    dgv.Columns.AddRange(order.ToArray())
                    If row >= 0 Then FocusedRowHandle = row
                Finally
                    m_Relayout = False
                End Try
            End If
            For Each dc As DataGridViewColumn In order
                dc.Visible = m_VisibleColumns.Contains(ColumnOf(dc))
            Next
            GridControl.Footer.Invalidate()
        End Sub

        ''' <summary>Applies the option groups and appearances to the DataGridView.</summary>
        Friend Sub ApplyOptions()
            Dim dgv As DataGridView = Grid
            If dgv Is Nothing OrElse IsInitializing Then Return
            dgv.ReadOnly = Not m_OptionsBehavior.Editable
            ' A view that is not editable always gets full-row selection here, unlike DevExpress,
            ' where Editable only blocks editing and FocusRectStyle alone decides whether the cell
            ' or the whole row is shown focused.
            dgv.SelectionMode = If(m_FocusRectStyle = DrawFocusRectStyle.RowFullFocus OrElse Not m_OptionsBehavior.Editable, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect)
            dgv.AutoSizeColumnsMode = If(m_OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            ' Transparent row lines are no lines.
            Dim noLines As Boolean = m_Appearance.HorzLine.ForeColor = Color.Transparent OrElse m_Appearance.RowSeparator.ForeColor = Color.Transparent
            dgv.CellBorderStyle = If(noLines, DataGridViewCellBorderStyle.SingleVertical, DataGridViewCellBorderStyle.Single)
            GridControl.Footer.Visible = m_OptionsView.ShowFooter
            If Not m_Appearance.Empty.BackColor.IsEmpty Then dgv.BackgroundColor = m_Appearance.Empty.BackColor
            If m_Appearance.HeaderPanel.TextOptions.HAlignment <> HorzAlignment.Default Then
                dgv.ColumnHeadersDefaultCellStyle.Alignment = ToCellAlignment(m_Appearance.HeaderPanel.TextOptions.HAlignment)
            End If
            For Each c As GridColumn In m_Columns
                If c.GridViewColumn IsNot Nothing Then SetUpGridColumn(c, c.GridViewColumn)
            Next
            dgv.Invalidate()
        End Sub

        Private Sub OnAppearanceChanged(ByVal sender As Object, ByVal e As EventArgs)
            ApplyOptions()
        End Sub

        ''' <summary>Follows the list so that the footer's summaries stay current.</summary>
        Friend Sub HookList()
            Dim bl As IBindingList = TryCast(GetList(), IBindingList)
            If bl Is m_HookedList Then Return
            If m_HookedList IsNot Nothing Then RemoveHandler m_HookedList.ListChanged, AddressOf OnListChanged
            m_HookedList = bl
            If bl IsNot Nothing Then AddHandler bl.ListChanged, AddressOf OnListChanged
        End Sub

        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If GridControl IsNot Nothing AndAlso GridControl.Footer.Visible Then GridControl.Footer.Invalidate()
        End Sub

        ' ---------------------------------------------------------------- rows and cells

        Private Function GetRowObject(ByVal rowHandle As Integer) As Object
            Dim list As IList = GetList()
            If list Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= list.Count Then Return Nothing
            Return list(rowHandle)
        End Function

        Private Function FindProperty(ByVal fieldName As String) As PropertyDescriptor
            Dim list As IList = GetList()
            If list Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Return ListBindingHelper.GetListItemProperties(list).Find(fieldName, True)
        End Function

        ''' <summary>The value of a field in a row (Nothing when there is no such row or field).</summary>
        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Dim row As Object = GetRowObject(rowHandle)
            If row Is Nothing Then Return Nothing
            ' Only fields of the data are found, so the field name of an unbound column gives
            ' Nothing. In DevExpress, GetRowCellValue returns the value the
            ' CustomUnboundColumnData handler supplies for that column.
            Dim pd As PropertyDescriptor = FindProperty(fieldName)
            If pd Is Nothing Then Return Nothing
            Return pd.GetValue(row)
        End Function

        ''' <summary>Writes a field of a row into the data source and raises CellValueChanged.</summary>
        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String, ByVal value As Object)
            Dim row As Object = GetRowObject(rowHandle)
            Dim pd As PropertyDescriptor = FindProperty(fieldName)
            If row Is Nothing OrElse pd Is Nothing Then Return
            m_SettingValue = True
            Try
                pd.SetValue(row, If(value, DBNull.Value))
            Finally
                m_SettingValue = False
            End Try
            Dim dgv As DataGridView = Grid
            If dgv IsNot Nothing AndAlso rowHandle < dgv.Rows.Count Then dgv.InvalidateRow(rowHandle)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, m_Columns.ColumnByFieldName(fieldName), value))
        End Sub

        ''' <summary>The DataRow shown in a row, when the data source is a table.</summary>
        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Dim drv As DataRowView = TryCast(GetRowObject(rowHandle), DataRowView)
            If drv Is Nothing Then Return Nothing
            Return drv.Row
        End Function

        <Browsable(False)>
        Public Property FocusedRowHandle() As Integer
            Get
                Dim dgv As DataGridView = Grid
                If dgv IsNot Nothing AndAlso dgv.CurrentCell IsNot Nothing Then Return dgv.CurrentCell.RowIndex
                Dim cm As CurrencyManager = If(GridControl Is Nothing, Nothing, GridControl.GetCurrencyManager())
                If cm IsNot Nothing AndAlso cm.Position >= 0 AndAlso cm.Count > 0 Then Return cm.Position
                Return DevExpress.XtraGrid.GridControl.InvalidRowHandle
            End Get
            Set(ByVal value As Integer)
                Dim dgv As DataGridView = Grid
                If dgv Is Nothing OrElse value < 0 OrElse value >= dgv.Rows.Count Then Return
                For Each c As DataGridViewCell In dgv.Rows(value).Cells
                    If c.Visible Then
                        dgv.CurrentCell = c
                        Return
                    End If
                Next
            End Set
        End Property

        ''' <summary>Removes a row from the data source.</summary>
        Public Sub DeleteRow(ByVal rowHandle As Integer)
            Dim list As IList = GetList()
            If list Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= list.Count Then Return
            list.RemoveAt(rowHandle)
        End Sub

        ''' <summary>Ends the edit of the focused row, writing it to the data source.</summary>
        Public Sub UpdateCurrentRow()
            Dim dgv As DataGridView = Grid
            If dgv IsNot Nothing Then dgv.EndEdit()
            Dim cm As CurrencyManager = If(GridControl Is Nothing, Nothing, GridControl.GetCurrencyManager())
            If cm IsNot Nothing Then cm.EndCurrentEdit()
        End Sub

        ''' <summary>Sets the mouse pointer of the grid back to the default.</summary>
        Public Sub ResetCursor()
            If GridControl IsNot Nothing Then
                GridControl.Cursor = Cursors.Default
                GridControl.InnerGrid.Cursor = Cursors.Default
            End If
        End Sub

        ' ---------------------------------------------------------------- sorting and grouping

        Public Sub BeginSort()
            m_SortUpdate += 1
        End Sub

        Public Sub EndSort()
            If m_SortUpdate > 0 Then m_SortUpdate -= 1
            If m_SortUpdate = 0 Then ApplySort()
        End Sub

        Public Sub ClearSorting()
            For Each c As GridColumn In m_Columns
                c.SetSortQuiet(DevExpress.Data.ColumnSortOrder.None, c.GroupIndex)
            Next
            m_SortColumns.RemoveAll(Function(c) c.GroupIndex < 0)
            If m_SortUpdate = 0 Then ApplySort()
        End Sub

        ''' <summary>Ungroups all columns (grouped columns sort the rows first).</summary>
        Public Sub ClearGrouping()
            For Each c As GridColumn In m_Columns
                c.SetSortQuiet(c.SortOrder, -1)
            Next
            m_SortColumns.RemoveAll(Function(c) c.SortOrder = DevExpress.Data.ColumnSortOrder.None)
            If m_SortUpdate = 0 Then ApplySort()
        End Sub

        Friend Sub OnColumnSortChanged(ByVal column As GridColumn)
            If column.SortOrder <> DevExpress.Data.ColumnSortOrder.None OrElse column.GroupIndex >= 0 Then
                If Not m_SortColumns.Contains(column) Then m_SortColumns.Add(column)
            Else
                m_SortColumns.Remove(column)
            End If
            If m_SortUpdate = 0 AndAlso Not IsLoadingColumns Then ApplySort()
        End Sub

        ''' <summary>Sorts the data source: grouped columns first (by GroupIndex), then the sorted columns.</summary>
        Private Sub ApplySort()
            Dim list As IList = GetList()
            If list Is Nothing Then Return
            Dim keys As New List(Of GridColumn)
            ' Grouped columns only sort the rows here; no group rows are shown and every handle
            ' stays a list index. In DevExpress, grouping adds group rows of their own, with
            ' negative row handles.
            keys.AddRange(m_SortColumns.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex))
            keys.AddRange(m_SortColumns.Where(Function(c) c.GroupIndex < 0 AndAlso c.SortOrder <> DevExpress.Data.ColumnSortOrder.None))
            Dim props As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(list)
            Dim parts As New List(Of String)
            Dim first As PropertyDescriptor = Nothing
            Dim firstDirection As ListSortDirection = ListSortDirection.Ascending
            For Each c As GridColumn In keys
                Dim pd As PropertyDescriptor = props.Find(c.FieldName, True)
                If pd Is Nothing Then Continue For
                Dim descending As Boolean = c.SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                parts.Add(pd.Name & If(descending, " DESC", " ASC"))
                If first Is Nothing Then
                    first = pd
                    firstDirection = If(descending, ListSortDirection.Descending, ListSortDirection.Ascending)
                End If
            Next
            Dim sortText As String = String.Join(", ", parts.ToArray())
            ' The data source's own order is changed, so other controls bound to the same list see
            ' the new order, and row handles keep matching list indexes. DevExpress sorts inside
            ' the view and leaves the data source's order alone. An IBindingList that is neither a
            ' BindingSource nor a DataView is sorted by the first key only.
            If TypeOf list Is BindingSource Then
                DirectCast(list, BindingSource).Sort = sortText
            ElseIf TypeOf list Is DataView Then
                DirectCast(list, DataView).Sort = sortText
            ElseIf TypeOf list Is IBindingList AndAlso DirectCast(list, IBindingList).SupportsSorting Then
                Dim bl As IBindingList = DirectCast(list, IBindingList)
                If first Is Nothing Then bl.RemoveSort() Else bl.ApplySort(first, firstDirection)
            End If
        End Sub

        ' ---------------------------------------------------------------- summaries

        ''' <summary>The sum of one field over the rows the grid shows (DBNull and non-numbers are skipped).</summary>
        Friend Function ComputeSum(ByVal fieldName As String) As Object
            Dim list As IList = GetList()
            If list Is Nothing Then Return Nothing
            Dim pd As PropertyDescriptor = FindProperty(fieldName)
            Dim total As Decimal = 0D
            If pd IsNot Nothing Then
                For Each row As Object In list
                    Dim v As Object = pd.GetValue(row)
                    If v Is Nothing OrElse TypeOf v Is DBNull OrElse TypeOf v Is String OrElse TypeOf v Is Date OrElse TypeOf v Is Boolean OrElse Not TypeOf v Is IConvertible Then Continue For
                    total += Convert.ToDecimal(v, CultureInfo.InvariantCulture)
                Next
            End If
            Return total
        End Function

        Friend Sub PaintFooter(ByVal g As Graphics, ByVal bounds As Rectangle)
            Dim dgv As DataGridView = Grid
            If dgv Is Nothing Then Return
            Dim font As Font = dgv.Font
            Dim fore As Color = dgv.ForeColor
            For Each c As GridColumn In m_VisibleColumns
                If c.Summary.Count = 0 OrElse c.GridViewColumn Is Nothing OrElse c.GridViewColumn.DataGridView IsNot dgv Then Continue For
                Dim cell As Rectangle = dgv.GetColumnDisplayRectangle(c.GridViewColumn.Index, False)
                If cell.Width <= 0 Then Continue For
                Dim texts As New List(Of String)
                For Each item As GridSummaryItem In c.Summary
                    texts.Add(item.GetDisplayText())
                Next
                Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine
                If c.DisplayFormat.FormatType = FormatType.Numeric Then flags = flags Or TextFormatFlags.Right
                TextRenderer.DrawText(g, String.Join(" ", texts.ToArray()), font, New Rectangle(cell.X + 2, bounds.Y, cell.Width - 4, bounds.Height), fore, flags)
            Next
        End Sub

        ' ---------------------------------------------------------------- events of the DataGridView

        Private Shared Function ColumnOf(ByVal dc As DataGridViewColumn) As GridColumn
            If dc Is Nothing Then Return Nothing
            Return TryCast(dc.Tag, GridColumn)
        End Function

        ''' <summary>Formats a cell with its column's DisplayFormat, fills unbound cells and colours the row.</summary>
        Friend Sub FormatCell(ByVal e As DataGridViewCellFormattingEventArgs)
            Dim dgv As DataGridView = Grid
            If dgv Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c As GridColumn = ColumnOf(dgv.Columns(e.ColumnIndex))
            If c Is Nothing Then Return
            If dgv.Columns(e.ColumnIndex).DataPropertyName.Length = 0 Then
                Dim row As Object = GetRowObject(e.RowIndex)
                If row IsNot Nothing Then
                    ' Only the get call is made, and unbound cells are set read-only in
                    ' SetUpGridColumn. So handlers never receive IsGetData False, unlike
                    ' DevExpress, which also raises the event to store values the user typed into
                    ' an unbound column.
                    Dim args As New CustomColumnDataEventArgs(c, e.RowIndex, Nothing, True)
                    RaiseEvent CustomUnboundColumnData(Me, args)
                    e.Value = args.Value
                End If
            End If
            If Not TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                If c.DisplayFormat.FormatType <> FormatType.None Then
                    e.Value = c.DisplayFormat.GetDisplayText(e.Value)
                    e.FormattingApplied = True
                ElseIf e.Value Is Nothing OrElse TypeOf e.Value Is DBNull Then
                    e.Value = ""
                    e.FormattingApplied = True
                End If
            End If
            ' Row colours: the even-row appearance, then whatever the RowStyle handlers set.
            Dim ap As New AppearanceObject()
            If e.RowIndex Mod 2 = 1 AndAlso m_OptionsView.EnableAppearanceEvenRow Then ap.Assign(m_Appearance.EvenRow)
            ' RowStyle is raised from the formatting of each cell, so handlers run several times
            ' for each row shown, once per formatted cell. DevExpress raises it once per row.
            RaiseEvent RowStyle(Me, New RowStyleEventArgs(e.RowIndex, ap))
            If Not ap.BackColor.IsEmpty Then e.CellStyle.BackColor = ap.BackColor
            If Not ap.ForeColor.IsEmpty Then e.CellStyle.ForeColor = ap.ForeColor
        End Sub

        ''' <summary>
        ''' Typed cell text goes through the column editor's ParseEditValue; False leaves the text to the
        ''' grid's own conversion.
        ''' </summary>
        Friend Function ParseCellValue(ByVal column As GridColumn, ByVal text As Object, ByRef result As Object) As Boolean
            If column Is Nothing OrElse column.ColumnEdit Is Nothing Then Return False
            If Not column.ColumnEdit.ParseValue(Me, If(text, ""), result) OrElse TypeOf result Is String Then Return False
            If result Is Nothing Then result = DBNull.Value
            Return True
        End Function

        Friend Sub OnGridCellValueChanged(ByVal e As DataGridViewCellEventArgs)
            Dim dgv As DataGridView = Grid
            If m_SettingValue OrElse dgv Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c As GridColumn = ColumnOf(dgv.Columns(e.ColumnIndex))
            If c Is Nothing Then Return
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(e.RowIndex, c, dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value))
        End Sub

        Friend Sub OnGridCurrentCellChanged()
            If m_Relayout Then Return
            If m_RevertRow >= 0 Then
                If FocusedRowHandle = m_RevertRow Then
                    m_RevertRow = -1
                Else
                    GridControl.BeginInvoke(New MethodInvoker(AddressOf RevertRow))
                End If
                Return
            End If
            Dim handle As Integer = FocusedRowHandle
            If handle = m_FocusedRowHandle Then Return
            Dim prev As Integer = m_FocusedRowHandle
            m_FocusedRowHandle = handle
            ' The editors bound to the grid's rows show the focused row when the handlers run, as
            ' with DevExpress (Mono's bindings would show it only later).
            Dim cm As CurrencyManager = GridControl.GetCurrencyManager()
            If cm IsNot Nothing AndAlso cm.Position = handle Then
                For Each b As Binding In cm.Bindings
                    b.ReadValue()
                Next
            End If
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, handle))
        End Sub

        ''' <summary>
        ''' Leaving a row asks BeforeLeaveRow first. Mono's DataGridView cannot refuse a row change, so a
        ''' refused one is undone as soon as it is done, and FocusedRowChanged is not raised for it.
        ''' </summary>
        Friend Sub OnGridRowLeave(ByVal e As DataGridViewCellEventArgs)
            If m_Relayout OrElse m_RevertRow >= 0 OrElse e.RowIndex < 0 Then Return
            Dim args As New RowAllowEventArgs(e.RowIndex, True)
            RaiseEvent BeforeLeaveRow(Me, args)
            If Not args.Allow Then m_RevertRow = e.RowIndex
        End Sub

        Private Sub RevertRow()
            Dim row As Integer = m_RevertRow
            m_Relayout = True
            Try
                FocusedRowHandle = row
            Finally
                m_Relayout = False
                m_RevertRow = -1
            End Try
        End Sub

        Friend Sub OnGridUserAddedRow(ByVal e As DataGridViewRowEventArgs)
            RaiseEvent InitNewRow(Me, New InitNewRowEventArgs(Math.Max(0, e.Row.Index - 1)))
        End Sub

        ' ---------------------------------------------------------------- layout files

        ''' <summary>
        ''' Reads a grid layout file (XtraSerializer XML): for each column item its Name, FieldName, Caption,
        ''' Width, Visible, VisibleIndex, GroupIndex and SortOrder. A column the view lacks is added.
        ''' </summary>
        Public Overrides Sub RestoreLayoutFromXml(ByVal xmlFile As String, ByVal options As OptionsLayoutBase)
            ' The options argument is never read, and every setting listed for a column is
            ' applied. DevExpress uses the layout options to decide which parts of the saved
            ' layout are restored.
            Dim doc As New XmlDocument()
            doc.Load(xmlFile)
            Dim columnsNode As XmlNode = doc.SelectSingleNode("//property[@name='Columns']")
            If columnsNode Is Nothing Then Return
            Dim places As New List(Of KeyValuePair(Of GridColumn, Integer))
            BeginSort()
            Try
                For Each item As XmlNode In columnsNode.SelectNodes("property")
                    Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                    For Each p As XmlNode In item.SelectNodes("property")
                        Dim nameAttr As XmlAttribute = p.Attributes("name")
                        If nameAttr IsNot Nothing Then values(nameAttr.Value) = p.InnerText
                    Next
                    Dim name As String = Nothing
                    Dim field As String = Nothing
                    values.TryGetValue("Name", name)
                    values.TryGetValue("FieldName", field)
                    Dim c As GridColumn = Nothing
                    If Not String.IsNullOrEmpty(name) Then c = m_Columns.ColumnByName(name)
                    If c Is Nothing AndAlso Not String.IsNullOrEmpty(field) Then c = m_Columns.ColumnByFieldName(field)
                    If c Is Nothing Then
                        If String.IsNullOrEmpty(field) Then Continue For
                        c = New GridColumn()
                        c.Name = If(name, "col" & field)
                        c.FieldName = field
                        c.Caption = field
                        m_Columns.Add(c)
                    End If
                    Dim s As String = Nothing
                    If values.TryGetValue("Caption", s) Then c.Caption = s
                    Dim n As Integer
                    If values.TryGetValue("Width", s) AndAlso Integer.TryParse(s, n) Then c.Width = n
                    Dim visible As Boolean = True
                    If values.TryGetValue("Visible", s) Then Boolean.TryParse(s, visible)
                    Dim index As Integer = -1
                    If visible AndAlso values.TryGetValue("VisibleIndex", s) Then Integer.TryParse(s, index)
                    places.Add(New KeyValuePair(Of GridColumn, Integer)(c, If(visible, index, -1)))
                    If values.TryGetValue("GroupIndex", s) AndAlso Integer.TryParse(s, n) Then c.GroupIndex = n
                    If values.TryGetValue("SortOrder", s) Then
                        Dim order As DevExpress.Data.ColumnSortOrder
                        If [Enum].TryParse(s, True, order) Then c.SortOrder = order
                    End If
                Next
                ' The places are applied in VisibleIndex order, hidden columns first.
                For Each pair In places.OrderBy(Function(p) p.Value)
                    pair.Key.VisibleIndex = pair.Value
                Next
            Finally
                EndSort()
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' A text cell whose typed text goes through its column's ColumnEdit (ParseEditValue) before the
    ''' grid's own conversion; blank text is a null value (Mono's grid raises no CellParsing).
    ''' </summary>
    Public Class GridTextCell
        Inherits DataGridViewTextBoxCell

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As TypeConverter, ByVal valueTypeConverter As TypeConverter) As Object
            Dim column As GridColumn = If(OwningColumn Is Nothing, Nothing, TryCast(OwningColumn.Tag, GridColumn))
            Dim result As Object = Nothing
            If column IsNot Nothing AndAlso column.View IsNot Nothing AndAlso column.View.ParseCellValue(column, formattedValue, result) Then Return result
            If TypeOf formattedValue Is String AndAlso DirectCast(formattedValue, String).Trim().Length = 0 AndAlso ValueType IsNot GetType(String) Then
                Return If(cellStyle Is Nothing, DBNull.Value, cellStyle.DataSourceNullValue)
            End If
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

End Namespace
