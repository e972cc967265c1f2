' Stands in for DevExpress.XtraEditors.Repository (DevExpress WinForms): the "Properties" objects of the
' editors, which hold an editor's settings and turn its value into text and typed text back into a value.
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings shared by every editor. PropertiesChanged tells the editor to apply them.</summary>
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private m_Name As String = ""
        Private m_AutoHeight As Boolean = True
        Private m_ReadOnly As Boolean
        Private m_BorderStyle As BorderStyles = BorderStyles.Default
        Private ReadOnly m_Appearance As New AppearanceObject()
        Private ReadOnly m_LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Private m_InitCount As Integer

        ''' <summary>Raised to convert an editor's text (or a grid cell's text) into its value.</summary>
        Public Event ParseEditValue As ConvertEditValueEventHandler
        Friend Event PropertiesChanged As EventHandler

        Public Sub New()
            AddHandler m_Appearance.Changed, AddressOf OnSettingChanged
        End Sub

        Public Property Name() As String
            Get
                Return m_Name
            End Get
            Set(ByVal value As String)
                m_Name = If(value, "")
            End Set
        End Property

        Public Property AutoHeight() As Boolean
            Get
                Return m_AutoHeight
            End Get
            Set(ByVal value As Boolean)
                m_AutoHeight = value
            End Set
        End Property

        Public Property [ReadOnly]() As Boolean
            Get
                Return m_ReadOnly
            End Get
            Set(ByVal value As Boolean)
                m_ReadOnly = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property BorderStyle() As BorderStyles
            Get
                Return m_BorderStyle
            End Get
            Set(ByVal value As BorderStyles)
                m_BorderStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Appearance() As AppearanceObject
            Get
                Return m_Appearance
            End Get
        End Property

        ''' <summary>
        ''' Only recorded, because nothing in these editors paints by it. DevExpress draws the
        ''' editor in the style or skin that these settings name.
        ''' </summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property LookAndFeel() As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return m_LookAndFeel
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_InitCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If m_InitCount > 0 Then m_InitCount -= 1
            OnPropertiesChanged()
        End Sub

        Protected ReadOnly Property IsLoading() As Boolean
            Get
                Return m_InitCount > 0
            End Get
        End Property

        Protected Friend Sub OnPropertiesChanged()
            If m_InitCount = 0 Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Protected Sub OnSettingChanged(ByVal sender As Object, ByVal e As EventArgs)
            OnPropertiesChanged()
        End Sub

        ''' <summary>
        ''' Turns text (or any value) into the editor's value: ParseEditValue handlers first; when none sets
        ''' Handled, the editor's own conversion applies to the value they leave. False when the text is not
        ''' a valid value for this editor.
        ''' </summary>
        Friend Function ParseValue(ByVal sender As Object, ByVal value As Object, ByRef result As Object) As Boolean
            Dim e As New ConvertEditValueEventArgs(value)
            RaiseEvent ParseEditValue(sender, e)
            If e.Handled Then
                result = e.Value
                Return True
            End If
            Return ConvertValue(e.Value, result)
        End Function

        ''' <summary>The editor's own conversion of text into a value; the plain editor keeps the text.</summary>
        Protected Friend Overridable Function ConvertValue(ByVal value As Object, ByRef result As Object) As Boolean
            result = value
            Return True
        End Function

        ''' <summary>The value as the editor shows it; editing is True while the editor has the focus.</summary>
        Protected Friend Overridable Function FormatValue(ByVal value As Object, ByVal editing As Boolean) As String
            If IsNullValue(value) Then Return ""
            Return value.ToString()
        End Function

        Friend Shared Function IsNullValue(ByVal value As Object) As Boolean
            Return value Is Nothing OrElse TypeOf value Is DBNull
        End Function
    End Class

    ''' <summary>Settings of a text editor: mask, display and edit formats, password character.</summary>
    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private ReadOnly m_Mask As New MaskProperties()
        Private ReadOnly m_DisplayFormat As New FormatInfo()
        Private ReadOnly m_EditFormat As New FormatInfo()
        Private m_PasswordChar As Char
        Private m_AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Private m_ValidateOnEnterKey As Boolean
        Private m_NullText As String = ""

        Public Sub New()
            AddHandler m_Mask.Changed, AddressOf OnSettingChanged
            AddHandler m_DisplayFormat.Changed, AddressOf OnSettingChanged
            AddHandler m_EditFormat.Changed, AddressOf OnSettingChanged
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Mask() As MaskProperties
            Get
                Return m_Mask
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property DisplayFormat() As FormatInfo
            Get
                Return m_DisplayFormat
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property EditFormat() As FormatInfo
            Get
                Return m_EditFormat
            End Get
        End Property

        Public Property PasswordChar() As Char
            Get
                Return m_PasswordChar
            End Get
            Set(ByVal value As Char)
                m_PasswordChar = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>
        ''' Only stored: no code here reads it. In DevExpress it decides whether the user can clear
        ''' the editor's value to null from the keyboard.
        ''' </summary>
        Public Property AllowNullInput() As DefaultBoolean
            Get
                Return m_AllowNullInput
            End Get
            Set(ByVal value As DefaultBoolean)
                m_AllowNullInput = value
            End Set
        End Property

        ''' <summary>When True, Enter validates the editor (its Validating event and bindings run).</summary>
        Public Property ValidateOnEnterKey() As Boolean
            Get
                Return m_ValidateOnEnterKey
            End Get
            Set(ByVal value As Boolean)
                m_ValidateOnEnterKey = value
            End Set
        End Property

        ''' <summary>
        ''' Only stored: FormatValue shows Nothing and DBNull as an empty editor and never uses this
        ''' text. DevExpress shows NullText in an editor that has a null value and no focus.
        ''' </summary>
        Public Property NullText() As String
            Get
                Return m_NullText
            End Get
            Set(ByVal value As String)
                m_NullText = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' A Numeric mask turns text into a Decimal (blank text into Nothing), a DateTime mask into a Date;
        ''' text that is no number or date is refused. Without a mask the text is the value.
        ''' </summary>
        Protected Friend Overrides Function ConvertValue(ByVal value As Object, ByRef result As Object) As Boolean
            Select Case m_Mask.MaskType
                Case MaskType.Numeric
                    Return ConvertNumber(value, result)
                Case MaskType.DateTime
                    Return ConvertDate(value, result)
                Case Else
                    Return MyBase.ConvertValue(value, result)
            End Select
        End Function

        Friend Shared Function ConvertNumber(ByVal value As Object, ByRef result As Object) As Boolean
            If TypeOf value Is String Then
                Dim s As String = DirectCast(value, String).Trim()
                If s.Length = 0 Then
                    result = Nothing
                    Return True
                End If
                Dim d As Decimal
                If Decimal.TryParse(s, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then
                    result = d
                    Return True
                End If
                Return False
            End If
            result = value
            Return True
        End Function

        Friend Shared Function ConvertDate(ByVal value As Object, ByRef result As Object) As Boolean
            If TypeOf value Is String Then
                Dim s As String = DirectCast(value, String).Trim()
                If s.Length = 0 Then
                    result = Nothing
                    Return True
                End If
                Dim d As Date
                If Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then
                    result = d
                    Return True
                End If
                Return False
            End If
            result = value
            Return True
        End Function

        ''' <summary>
        ''' While editing: the mask's format, else EditFormat. Otherwise: DisplayFormat, else the mask's format
        ''' when UseMaskAsDisplayFormat is set.
        ''' </summary>
        Protected Friend Overrides Function FormatValue(ByVal value As Object, ByVal editing As Boolean) As String
            If IsNullValue(value) Then Return ""
            Dim hasMask As Boolean = m_Mask.MaskType <> MaskType.None AndAlso m_Mask.EditMask.Length > 0
            If editing Then
                If hasMask Then Return FormatWithMask(value)
                If m_EditFormat.FormatType <> FormatType.None Then Return m_EditFormat.GetDisplayText(value)
            Else
                If m_DisplayFormat.FormatType <> FormatType.None Then Return m_DisplayFormat.GetDisplayText(value)
                If hasMask AndAlso m_Mask.UseMaskAsDisplayFormat Then Return FormatWithMask(value)
            End If
            Return MyBase.FormatValue(value, editing)
        End Function

        Private Function FormatWithMask(ByVal value As Object) As String
            If TypeOf value Is IFormattable Then
                Try
                    Return DirectCast(value, IFormattable).ToString(m_Mask.EditMask, CultureInfo.CurrentCulture)
                Catch ex As FormatException
                End Try
            End If
            Return value.ToString()
        End Function
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    ''' <summary>Settings of an editor with buttons (the drop-down editors).</summary>
    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private ReadOnly m_Buttons As New EditorButtonCollection()
        Private m_TextEditStyle As TextEditStyles = TextEditStyles.Standard

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Buttons() As EditorButtonCollection
            Get
                Return m_Buttons
            End Get
        End Property

        ''' <summary>HideTextEditor or DisableTextEditor: the text cannot be typed, only picked.</summary>
        Public Property TextEditStyle() As TextEditStyles
            Get
                Return m_TextEditStyle
            End Get
            Set(ByVal value As TextEditStyles)
                m_TextEditStyle = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Private ReadOnly m_Items As New ComboBoxItemCollection()
        Private m_HotTrackItems As Boolean = True

        Friend Event ItemsChanged As EventHandler

        Public Sub New()
            AddHandler m_Items.CollectionChanged, AddressOf OnItemsChanged
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Items() As ComboBoxItemCollection
            Get
                Return m_Items
            End Get
        End Property

        Public Property HotTrackItems() As Boolean
            Get
                Return m_HotTrackItems
            End Get
            Set(ByVal value As Boolean)
                m_HotTrackItems = value
            End Set
        End Property

        Private Sub OnItemsChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent ItemsChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' Settings of a lookup editor: the list it picks from (DataSource), the field it shows (DisplayMember)
    ''' and the field whose value becomes the editor's value (ValueMember).
    ''' </summary>
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit

        Private m_DataSource As Object
        Private m_DisplayMember As String = ""
        Private m_ValueMember As String = ""
        Private ReadOnly m_Columns As New LookUpColumnInfoCollection()
        Private m_DropDownRows As Integer = 7
        Private m_HotTrackItems As Boolean = True
        Private m_ImmediatePopup As Boolean
        Private m_PopupWidth As Integer
        Private m_SearchMode As SearchMode = SearchMode.AutoComplete
        Private m_ShowHeader As Boolean = True

        Friend Event DataChanged As EventHandler

        <AttributeProvider(GetType(IListSource))>
        Public Property DataSource() As Object
            Get
                Return m_DataSource
            End Get
            Set(ByVal value As Object)
                m_DataSource = value
                OnDataChanged()
            End Set
        End Property

        Public Property DisplayMember() As String
            Get
                Return m_DisplayMember
            End Get
            Set(ByVal value As String)
                m_DisplayMember = If(value, "")
                OnDataChanged()
            End Set
        End Property

        Public Property ValueMember() As String
            Get
                Return m_ValueMember
            End Get
            Set(ByVal value As String)
                m_ValueMember = If(value, "")
                OnDataChanged()
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Columns() As LookUpColumnInfoCollection
            Get
                Return m_Columns
            End Get
        End Property

        Public Property DropDownRows() As Integer
            Get
                Return m_DropDownRows
            End Get
            Set(ByVal value As Integer)
                m_DropDownRows = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property HotTrackItems() As Boolean
            Get
                Return m_HotTrackItems
            End Get
            Set(ByVal value As Boolean)
                m_HotTrackItems = value
            End Set
        End Property

        Public Property ImmediatePopup() As Boolean
            Get
                Return m_ImmediatePopup
            End Get
            Set(ByVal value As Boolean)
                m_ImmediatePopup = value
            End Set
        End Property

        Public Property PopupWidth() As Integer
            Get
                Return m_PopupWidth
            End Get
            Set(ByVal value As Integer)
                m_PopupWidth = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property SearchMode() As SearchMode
            Get
                Return m_SearchMode
            End Get
            Set(ByVal value As SearchMode)
                m_SearchMode = value
            End Set
        End Property

        Public Property ShowHeader() As Boolean
            Get
                Return m_ShowHeader
            End Get
            Set(ByVal value As Boolean)
                m_ShowHeader = value
            End Set
        End Property

        Private Sub OnDataChanged()
            If Not IsLoading Then RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The rows of DataSource, or Nothing when it has none.</summary>
        Friend Function GetList() As IList
            If m_DataSource Is Nothing Then Return Nothing
            Return TryCast(ListBindingHelper.GetList(m_DataSource), IList)
        End Function

        ''' <summary>A field of one row of the list (the row itself when the field is not named).</summary>
        Friend Shared Function GetFieldValue(ByVal list As IList, ByVal row As Object, ByVal field As String) As Object
            If String.IsNullOrEmpty(field) Then Return row
            Dim pd As PropertyDescriptor = ListBindingHelper.GetListItemProperties(list).Find(field, True)
            If pd Is Nothing Then Return Nothing
            Return pd.GetValue(row)
        End Function

        ''' <summary>The field shown: DisplayMember, else ValueMember.</summary>
        Friend ReadOnly Property ShownMember() As String
            Get
                If m_DisplayMember.Length > 0 Then Return m_DisplayMember
                Return m_ValueMember
            End Get
        End Property

        Friend ReadOnly Property ValueField() As String
            Get
                If m_ValueMember.Length > 0 Then Return m_ValueMember
                Return m_DisplayMember
            End Get
        End Property
    End Class

    ''' <summary>Settings of a date editor: a Date value shown in the short date pattern.</summary>
    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public Sub New()
            DisplayFormat.FormatType = FormatType.DateTime
            DisplayFormat.FormatString = "d"
            EditFormat.FormatType = FormatType.DateTime
            EditFormat.FormatString = "d"
        End Sub

        Protected Friend Overrides Function ConvertValue(ByVal value As Object, ByRef result As Object) As Boolean
            Return ConvertDate(value, result)
        End Function
    End Class

    ''' <summary>Settings of a time editor: a Date value whose time is shown (long time pattern by default).</summary>
    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit

        Public Sub New()
            Mask.MaskType = MaskType.DateTime
            Mask.EditMask = "T"
            Mask.UseMaskAsDisplayFormat = True
        End Sub

        Protected Friend Overrides Function ConvertValue(ByVal value As Object, ByRef result As Object) As Boolean
            Return ConvertDate(value, result)
        End Function
    End Class

    ''' <summary>Settings of a spin editor: a Decimal value kept between MinValue and MaxValue (when set).</summary>
    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Private m_MinValue As Decimal
        Private m_MaxValue As Decimal

        Public Property MinValue() As Decimal
            Get
                Return m_MinValue
            End Get
            Set(ByVal value As Decimal)
                m_MinValue = value
            End Set
        End Property

        Public Property MaxValue() As Decimal
            Get
                Return m_MaxValue
            End Get
            Set(ByVal value As Decimal)
                m_MaxValue = value
            End Set
        End Property

        Protected Friend Overrides Function ConvertValue(ByVal value As Object, ByRef result As Object) As Boolean
            If Not ConvertNumber(value, result) Then Return False
            If result Is Nothing OrElse TypeOf result Is DBNull Then Return True
            result = CheckRange(Convert.ToDecimal(result))
            Return True
        End Function

        ''' <summary>The value limited to MinValue..MaxValue (no limit when both are 0).</summary>
        Friend Function CheckRange(ByVal value As Decimal) As Decimal
            If m_MinValue <> 0D OrElse m_MaxValue <> 0D Then
                If value < m_MinValue Then value = m_MinValue
                If value > m_MaxValue Then value = m_MaxValue
            End If
            Return value
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private m_Caption As String = "Check"

        Public Property Caption() As String
            Get
                Return m_Caption
            End Get
            Set(ByVal value As String)
                m_Caption = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Private ReadOnly m_Items As New RadioGroupItemCollection()
        Private m_Columns As Integer

        Friend Event ItemsChanged As EventHandler

        Public Sub New()
            AddHandler m_Items.CollectionChanged, AddressOf OnItemsChanged
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Items() As RadioGroupItemCollection
            Get
                Return m_Items
            End Get
        End Property

        ''' <summary>Items per row; 0 puts all of them in one row.</summary>
        Public Property Columns() As Integer
            Get
                Return m_Columns
            End Get
            Set(ByVal value As Integer)
                m_Columns = value
                OnItemsChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub OnItemsChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent ItemsChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The editor settings kept by a grid for its columns (GridControl.RepositoryItems).</summary>
    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Public Sub AddRange(ByVal items() As RepositoryItem)
            For Each item As RepositoryItem In items
                Add(item)
            Next
        End Sub
    End Class

End Namespace
