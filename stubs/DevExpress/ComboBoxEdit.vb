' Stands in for the drop-down editors of DevExpress.XtraEditors (DevExpress WinForms): ComboBoxEdit and
' LookUpEdit, over System.Windows.Forms.ComboBox.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' A combo box whose value is EditValue: the picked item of Properties.Items, or the typed text (which
    ''' goes through Properties.ParseEditValue). With TextEditStyle HideTextEditor the text cannot be typed.
    ''' </summary>
    <DefaultBindingProperty("EditValue"), DefaultEvent("EditValueChanged"), DefaultProperty("EditValue")>
    Public Class ComboBoxEdit
        Inherits ComboBox

        ''' <summary>
        ''' DevExpress ComboBoxEdit derives from PopupBaseEdit and draws its own popup, but this
        ''' stub is a WinForms ComboBox, so Items, SelectedIndex and DroppedDown come from that
        ''' class.
        ''' </summary>
        Private ReadOnly m_Properties As RepositoryItemComboBox
        Private ReadOnly m_Binding As EditValueBinding
        Private m_EditValue As Object
        Private m_Showing As Boolean
        Private m_IsModified As Boolean
        Private m_EnterMoveNextControl As Boolean

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            m_Properties = New RepositoryItemComboBox()
            m_Binding = New EditValueBinding(Me)
            DropDownStyle = ComboBoxStyle.DropDown
            AddHandler m_Properties.PropertiesChanged, AddressOf OnPropertiesChanged
            AddHandler m_Properties.ItemsChanged, AddressOf OnItemsChanged
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties() As RepositoryItemComboBox
            Get
                Return m_Properties
            End Get
        End Property

        <Bindable(True), Browsable(True), DefaultValue(CType(Nothing, Object))>
        Public Property EditValue() As Object
            Get
                Return m_EditValue
            End Get
            Set(ByVal value As Object)
                m_Binding.BeginSet()
                m_IsModified = False
                SetValue(value, True)
                m_Binding.EndSet()
            End Set
        End Property

        <Browsable(False)>
        Public Property IsModified() As Boolean
            Get
                Return m_IsModified
            End Get
            Set(ByVal value As Boolean)
                m_IsModified = value
            End Set
        End Property

        Public Property EnterMoveNextControl() As Boolean
            Get
                Return m_EnterMoveNextControl
            End Get
            Set(ByVal value As Boolean)
                m_EnterMoveNextControl = value
            End Set
        End Property

        ''' <summary>
        ''' Private in this stub, while DevExpress popup editors expose ClosePopup as a public
        ''' method.
        ''' </summary>
        Private Sub ClosePopup()
            DroppedDown = False
        End Sub

        Protected Overridable Sub OnEditValueChanged(ByVal e As EventArgs)
            m_Binding.ValueChanged()
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        Private Sub SetValue(ByVal value As Object, ByVal show As Boolean)
            Dim changed As Boolean = Not SameValue(value, m_EditValue)
            If changed Then m_EditValue = value
            If show Then ShowValue()
            If changed Then OnEditValueChanged(EventArgs.Empty)
        End Sub

        ''' <summary>Selects the item equal to EditValue, or shows EditValue as text when no item is.</summary>
        Private Sub ShowValue()
            m_Showing = True
            Try
                Dim index As Integer = -1
                For i As Integer = 0 To Items.Count - 1
                    If MatchesValue(Items(i), m_EditValue) Then
                        index = i
                        Exit For
                    End If
                Next
                If index >= 0 Then
                    If SelectedIndex <> index Then SelectedIndex = index
                Else
                    If SelectedIndex <> -1 Then SelectedIndex = -1
                    MyBase.Text = m_Properties.FormatValue(m_EditValue, False)
                End If
            Finally
                m_Showing = False
            End Try
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If Not m_Showing AndAlso SelectedIndex >= 0 Then
                If Focused OrElse DroppedDown Then m_IsModified = True
                SetValue(Items(SelectedIndex), False)
            End If
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If m_Properties IsNot Nothing AndAlso Not m_Showing Then
                If SelectedIndex >= 0 AndAlso String.Equals(GetItemText(SelectedItem), Text) Then
                    SetValue(SelectedItem, False)
                Else
                    If Focused Then m_IsModified = True
                    Dim value As Object = Nothing
                    If m_Properties.ParseValue(Me, Text, value) Then SetValue(value, False)
                End If
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not Char.IsControl(e.KeyChar) AndAlso (m_Properties.ReadOnly OrElse m_Properties.TextEditStyle <> TextEditStyles.Standard) Then
                ' The text is picked from the list, not typed: a key selects the next item starting with it.
                e.Handled = True
                If Not m_Properties.ReadOnly Then SelectByFirstChar(e.KeyChar)
            End If
        End Sub

        Private Sub SelectByFirstChar(ByVal c As Char)
            Dim start As Integer = SelectedIndex + 1
            For n As Integer = 0 To Items.Count - 1
                Dim i As Integer = (start + n) Mod Items.Count
                Dim s As String = GetItemText(Items(i))
                If s.Length > 0 AndAlso Char.ToUpperInvariant(s(0)) = Char.ToUpperInvariant(c) Then
                    SelectedIndex = i
                    Return
                End If
            Next
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If m_Properties.ReadOnly AndAlso (e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back OrElse e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) Then
                e.Handled = True
                e.SuppressKeyPress = True
                Return
            End If
            If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso m_EnterMoveNextControl AndAlso Not DroppedDown Then
                e.Handled = True
                e.SuppressKeyPress = True
                MoveNext(Me, Not e.Shift)
            End If
        End Sub

        Protected Overrides Sub OnDropDown(ByVal e As EventArgs)
            MyBase.OnDropDown(e)
            If m_Properties.ReadOnly Then BeginInvoke(New MethodInvoker(AddressOf ClosePopup))
        End Sub

        Private Sub OnItemsChanged(ByVal sender As Object, ByVal e As EventArgs)
            m_Showing = True
            Try
                BeginUpdate()
                Items.Clear()
                For Each item As Object In m_Properties.Items
                    Items.Add(item)
                Next
                EndUpdate()
            Finally
                m_Showing = False
            End Try
            ShowValue()
        End Sub

        Protected Overrides Sub OnValidated(ByVal e As EventArgs)
            MyBase.OnValidated(e)
            m_IsModified = False
        End Sub

        Private Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            m_Properties.Appearance.ApplyTo(Me)
        End Sub
    End Class

    ''' <summary>
    ''' A drop-down list over the rows of Properties.DataSource: it shows each row's DisplayMember field, and
    ''' its EditValue is the ValueMember field of the picked row. A value with no row shows as empty. Setting
    ''' Text picks the row with that display text. The list follows changes of the data source (e.g. a
    ''' BindingSource filter).
    ''' </summary>
    <DefaultBindingProperty("EditValue"), DefaultEvent("EditValueChanged"), DefaultProperty("EditValue")>
    Public Class LookUpEdit
        Inherits ComboBox

        ''' <summary>
        ''' DevExpress LookUpEdit shows a grid of columns in its popup, but this stub shows a single
        ''' text per row in a ComboBox drop-down, and only the format of the column matching the
        ''' shown member is applied.
        ''' </summary>
        Private ReadOnly m_Properties As RepositoryItemLookUpEdit
        Private ReadOnly m_Binding As EditValueBinding
        Private ReadOnly m_Values As New List(Of Object)
        Private m_List As IList
        Private m_EditValue As Object
        Private m_OldEditValue As Object
        Private m_Showing As Boolean
        Private m_EnterMoveNextControl As Boolean
        Private m_ToolTip As String = ""
        Private m_ToolTipIconType As ToolTipIconType = ToolTipIconType.None

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            m_Properties = New RepositoryItemLookUpEdit()
            m_Binding = New EditValueBinding(Me)
            DropDownStyle = ComboBoxStyle.DropDownList
            AddHandler m_Properties.PropertiesChanged, AddressOf OnPropertiesChanged
            AddHandler m_Properties.DataChanged, AddressOf OnDataChanged
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties() As RepositoryItemLookUpEdit
            Get
                Return m_Properties
            End Get
        End Property

        <Bindable(True), Browsable(True), DefaultValue(CType(Nothing, Object))>
        Public Property EditValue() As Object
            Get
                Return m_EditValue
            End Get
            Set(ByVal value As Object)
                m_Binding.BeginSet()
                Dim changed As Boolean = Not SameValue(value, m_EditValue)
                If changed Then
                    m_OldEditValue = m_EditValue
                    m_EditValue = value
                End If
                ShowValue()
                If changed Then OnEditValueChanged(EventArgs.Empty)
                m_Binding.EndSet()
            End Set
        End Property

        <Browsable(False)>
        Public ReadOnly Property OldEditValue() As Object
            Get
                Return m_OldEditValue
            End Get
        End Property

        ''' <summary>The index of the picked row in the list, -1 when none.</summary>
        <Browsable(False)>
        Public Property ItemIndex() As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                If value < -1 OrElse value >= Items.Count Then value = -1
                If value = -1 Then
                    EditValue = Nothing
                Else
                    EditValue = m_Values(value)
                End If
            End Set
        End Property

        Public Property EnterMoveNextControl() As Boolean
            Get
                Return m_EnterMoveNextControl
            End Get
            Set(ByVal value As Boolean)
                m_EnterMoveNextControl = value
            End Set
        End Property

        Public Property ToolTip() As String
            Get
                Return m_ToolTip
            End Get
            Set(ByVal value As String)
                m_ToolTip = If(value, "")
                SharedToolTip.SetToolTip(Me, m_ToolTip)
            End Set
        End Property

        ''' <summary>
        ''' This stub only stores the value, and nothing in this class passes it to the tool tip,
        ''' while DevExpress shows the chosen icon in the editor's tool tip.
        ''' </summary>
        Public Property ToolTipIconType() As ToolTipIconType
            Get
                Return m_ToolTipIconType
            End Get
            Set(ByVal value As ToolTipIconType)
                m_ToolTipIconType = value
            End Set
        End Property

        Public Sub ShowPopup()
            DroppedDown = True
        End Sub

        Protected Overridable Sub OnEditValueChanged(ByVal e As EventArgs)
            m_Binding.ValueChanged()
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        ''' <summary>Picks the row whose value is EditValue, or none.</summary>
        Private Sub ShowValue()
            m_Showing = True
            Try
                Dim index As Integer = -1
                For i As Integer = 0 To m_Values.Count - 1
                    If MatchesValue(m_Values(i), m_EditValue) Then
                        index = i
                        Exit For
                    End If
                Next
                If SelectedIndex <> index Then SelectedIndex = index
            Finally
                m_Showing = False
            End Try
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If Not m_Showing AndAlso SelectedIndex >= 0 AndAlso SelectedIndex < m_Values.Count Then
                Dim value As Object = m_Values(SelectedIndex)
                If Not SameValue(value, m_EditValue) Then
                    m_OldEditValue = m_EditValue
                    m_EditValue = value
                    OnEditValueChanged(EventArgs.Empty)
                End If
            End If
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso m_EnterMoveNextControl AndAlso Not DroppedDown Then
                e.Handled = True
                e.SuppressKeyPress = True
                MoveNext(Me, Not e.Shift)
            End If
        End Sub

        Private Sub OnDataChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim bl As IBindingList = TryCast(m_List, IBindingList)
            If bl IsNot Nothing Then RemoveHandler bl.ListChanged, AddressOf OnListChanged
            m_List = m_Properties.GetList()
            bl = TryCast(m_List, IBindingList)
            If bl IsNot Nothing Then AddHandler bl.ListChanged, AddressOf OnListChanged
            FillItems()
        End Sub

        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            FillItems()
        End Sub

        ''' <summary>Rebuilds the drop-down list from the rows of the data source.</summary>
        Private Sub FillItems()
            m_Showing = True
            Try
                BeginUpdate()
                Items.Clear()
                m_Values.Clear()
                If m_List IsNot Nothing Then
                    Dim shown As String = m_Properties.ShownMember
                    Dim valueField As String = m_Properties.ValueField
                    Dim column As LookUpColumnInfo = m_Properties.Columns.Find(shown)
                    For Each row As Object In m_List
                        Dim text As Object = RepositoryItemLookUpEdit.GetFieldValue(m_List, row, shown)
                        If column IsNot Nothing AndAlso column.FormatType <> FormatType.None AndAlso TypeOf text Is IFormattable AndAlso column.FormatString.Length > 0 Then
                            text = DirectCast(text, IFormattable).ToString(column.FormatString, Nothing)
                        End If
                        Items.Add(If(text Is Nothing OrElse TypeOf text Is DBNull, "", text.ToString()))
                        m_Values.Add(RepositoryItemLookUpEdit.GetFieldValue(m_List, row, valueField))
                    Next
                End If
                EndUpdate()
            Finally
                m_Showing = False
            End Try
            ShowValue()
        End Sub

        Private Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            MaxDropDownItems = Math.Max(1, Math.Min(100, m_Properties.DropDownRows))
            If m_Properties.PopupWidth > Width Then DropDownWidth = m_Properties.PopupWidth
            m_Properties.Appearance.ApplyTo(Me)
            ' Settings made during initialization (data source, members) take effect here.
            OnDataChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
