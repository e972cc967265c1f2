' Stands in for the text editors of DevExpress.XtraEditors (DevExpress WinForms): TextEdit, MemoEdit,
' DateEdit, TimeEdit and SpinEdit, over System.Windows.Forms.TextBox; and for how the editors' EditValue
' binding behaves under .NET (EditValueBinding, which all the editors use).
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>Helpers shared by the editors.</summary>
    Friend Module EditorHelper
        Private s_ToolTip As ToolTip

        ''' <summary>The tool tip that shows the editors' ToolTip texts.</summary>
        Friend ReadOnly Property SharedToolTip() As ToolTip
            Get
                If s_ToolTip Is Nothing Then s_ToolTip = New ToolTip()
                Return s_ToolTip
            End Get
        End Property

        ''' <summary>True when two editor values are the same (Nothing and DBNull both count as empty).</summary>
        Friend Function SameValue(ByVal a As Object, ByVal b As Object) As Boolean
            Dim aNull As Boolean = a Is Nothing OrElse TypeOf a Is DBNull
            Dim bNull As Boolean = b Is Nothing OrElse TypeOf b Is DBNull
            If aNull OrElse bNull Then Return aNull AndAlso bNull AndAlso (a Is Nothing) = (b Is Nothing)
            Return a.GetType() Is b.GetType() AndAlso a.Equals(b)
        End Function

        ''' <summary>True when a list value stands for an editor value: equal, or equal as text.</summary>
        Friend Function MatchesValue(ByVal listValue As Object, ByVal value As Object) As Boolean
            If listValue Is Nothing OrElse value Is Nothing OrElse TypeOf value Is DBNull OrElse TypeOf listValue Is DBNull Then Return False
            If listValue.Equals(value) Then Return True
            Return String.Equals(listValue.ToString(), value.ToString(), StringComparison.Ordinal)
        End Function

        ''' <summary>Enter moves on to the next control of the form.</summary>
        Friend Sub MoveNext(ByVal control As Control, ByVal forward As Boolean)
            Dim f As Form = control.FindForm()
            If f IsNot Nothing Then f.SelectNextControl(control, forward, True, True, True)
        End Sub

        Friend Function ToTextAlign(ByVal appearance As AppearanceObject, ByVal current As HorizontalAlignment) As HorizontalAlignment
            If appearance.TextOptions.HAlignment = HorzAlignment.Default Then Return current
            Return appearance.HorizontalAlignment()
        End Function
    End Module

    ''' <summary>
    ''' An editor's EditValue binding, carried as DevExpress's editors are carried by .NET's binding where
    ''' Mono's differs. .NET's Binding marks itself modified on EditValueChanged (not while it sets the value
    ''' itself) and writes it when the row's edit ends; Mono's writes only when the editor is validated. So a
    ''' value set by code (EditValue, or the text of an editor the user is not in) goes to the bound row at
    ''' once; what the user types or picks is written when the editor is validated, as before. And .NET's
    ''' CurrencyManager shows a change of the current row in its editors; Mono's does so only in the first
    ''' edit after the list is filled, and not at all while the row is being edited (Mono's binding writes
    ''' into the row whenever an editor is validated). So a change of the row's field is read into the
    ''' editor the user is not in. A value set by code while the editor still shows another record (another
    ''' editor's push of the new record runs the code) stays in the editor until its own push shows the
    ''' record's value, as under .NET. And, as under .NET, an empty value goes into a column that is no text
    ''' as the column's null (Mono's Binding cannot parse "").
    ''' </summary>
    Friend Class EditValueBinding
        Private ReadOnly m_Editor As Control
        Private m_Table As DataTable
        Private m_Row As DataRow            ' the record the binding last showed
        Private m_bPushing As Boolean
        Private m_bSetting As Boolean
        Private m_bWriting As Boolean

        Friend Sub New(ByVal editor As Control)
            m_Editor = editor
            AddHandler editor.DataBindings.CollectionChanged, AddressOf OnBindingsChanged
        End Sub

        Private Sub OnBindingsChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
            Dim b As Binding = TryCast(e.Element, Binding)
            If e.Action <> CollectionChangeAction.Add OrElse b Is Nothing OrElse b.PropertyName <> "EditValue" Then Return
            AddHandler b.Format, AddressOf OnFormat
            AddHandler b.Parse, AddressOf OnParse
        End Sub

        ''' <summary>The binding parses the editor's value before it writes it: "" into a column that is no text is its null.</summary>
        Private Sub OnParse(ByVal sender As Object, ByVal e As ConvertEventArgs)
            If e.DesiredType IsNot GetType(String) AndAlso Equals(e.Value, "") Then e.Value = DBNull.Value
        End Sub

        ''' <summary>A binding formats the row's value just before it sets EditValue to it.</summary>
        Private Sub OnFormat(ByVal sender As Object, ByVal e As ConvertEventArgs)
            m_bPushing = True
            Dim drv As DataRowView = TryCast(DirectCast(sender, Binding).BindingManagerBase.Current, DataRowView)
            m_Row = If(drv Is Nothing, Nothing, drv.Row)
            If drv Is Nothing OrElse drv.Row.Table Is m_Table Then Return
            If m_Table IsNot Nothing Then RemoveHandler m_Table.ColumnChanged, AddressOf OnColumnChanged
            m_Table = drv.Row.Table
            AddHandler m_Table.ColumnChanged, AddressOf OnColumnChanged
        End Sub

        ''' <summary>The start of the EditValue setter.</summary>
        Friend Sub BeginSet()
            m_bSetting = True
        End Sub

        ''' <summary>The end of the EditValue setter (a value the binding set is in).</summary>
        Friend Sub EndSet()
            m_bPushing = False
            m_bSetting = False
        End Sub

        ''' <summary>EditValue changed: a value set by code, not by the binding, goes to the row.</summary>
        Friend Sub ValueChanged()
            If m_bPushing OrElse (m_Editor.ContainsFocus AndAlso Not m_bSetting) Then Return
            Dim b As Binding = m_Editor.DataBindings("EditValue")
            If b Is Nothing OrElse b.DataSourceUpdateMode = DataSourceUpdateMode.Never Then Return
            Dim m As BindingManagerBase = b.BindingManagerBase
            If m IsNot Nothing AndAlso m.Position >= 0 AndAlso TypeOf m.Current Is DataRowView AndAlso DirectCast(m.Current, DataRowView).Row IsNot m_Row Then Return
            m_bWriting = True
            b.WriteValue()
            m_bWriting = False
        End Sub

        ''' <summary>A field of the current row changed (not by this editor's own write): the editor shows it.</summary>
        Private Sub OnColumnChanged(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
            Dim b As Binding = m_Editor.DataBindings("EditValue")
            If b Is Nothing OrElse m_bSetting OrElse m_bWriting OrElse m_Editor.ContainsFocus OrElse b.BindingManagerBase Is Nothing OrElse b.BindingManagerBase.Position < 0 Then Return
            Dim drv As DataRowView = TryCast(b.BindingManagerBase.Current, DataRowView)
            If drv IsNot Nothing AndAlso drv.Row Is e.Row AndAlso e.Column.ColumnName = b.BindingMemberInfo.BindingField Then b.ReadValue()
        End Sub
    End Class

    ''' <summary>
    ''' A one-line text editor whose value is EditValue. Typed text goes through ParseEditValue (a handler can
    ''' set e.Value and e.Handled) and then the editor's own conversion (a Numeric mask gives a Decimal) into
    ''' EditValue, raising EditValueChanged. The value is shown with Properties.DisplayFormat, and with
    ''' EditFormat (or the mask) while the editor has the focus; Nothing and DBNull show as an empty editor.
    ''' </summary>
    <DefaultBindingProperty("EditValue"), DefaultEvent("EditValueChanged"), DefaultProperty("EditValue")>
    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly m_Properties As RepositoryItemTextEdit
        Private ReadOnly m_Binding As EditValueBinding
        Private m_EditValue As Object
        Private m_ShowingValue As Boolean
        Private m_IsModified As Boolean
        Private m_EnterMoveNextControl As Boolean
        Private m_ToolTip As String = ""
        Private m_ToolTipIconType As ToolTipIconType = ToolTipIconType.None

        Public Event EditValueChanged As EventHandler

        ''' <summary>Converts typed text into EditValue (the same event as Properties.ParseEditValue).</summary>
        Public Custom Event ParseEditValue As ConvertEditValueEventHandler
            AddHandler(ByVal value As ConvertEditValueEventHandler)
                AddHandler m_Properties.ParseEditValue, value
            End AddHandler
            RemoveHandler(ByVal value As ConvertEditValueEventHandler)
                RemoveHandler m_Properties.ParseEditValue, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As ConvertEditValueEventArgs)
            End RaiseEvent
        End Event

        Public Sub New()
            m_Properties = CreateProperties()
            m_Binding = New EditValueBinding(Me)
            AddHandler m_Properties.PropertiesChanged, AddressOf OnPropertiesChanged
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit()
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties() As RepositoryItemTextEdit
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

        ''' <summary>When True, Enter moves the focus to the next control.</summary>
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

        Public Property ToolTipIconType() As ToolTipIconType
            Get
                Return m_ToolTipIconType
            End Get
            Set(ByVal value As ToolTipIconType)
                m_ToolTipIconType = value
            End Set
        End Property

        ''' <summary>Validates the editor as leaving it would: Validating, then Validated when not cancelled.</summary>
        Private Function DoValidate() As Boolean
            Dim ce As New CancelEventArgs()
            OnValidating(ce)
            If ce.Cancel Then Return False
            OnValidated(EventArgs.Empty)
            Return True
        End Function

        Protected Overridable Sub OnEditValueChanged(ByVal e As EventArgs)
            m_Binding.ValueChanged()
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        ''' <summary>Stores a new value (raising EditValueChanged when it differs) and, if asked, shows it.</summary>
        Private Sub SetValue(ByVal value As Object, ByVal show As Boolean)
            Dim changed As Boolean = Not SameValue(value, m_EditValue)
            If changed Then m_EditValue = value
            If show Then ShowValue(Focused)
            If changed Then OnEditValueChanged(EventArgs.Empty)
        End Sub

        ''' <summary>Puts the text of EditValue into the box without parsing it back.</summary>
        Protected Sub ShowValue(ByVal editing As Boolean)
            If m_Properties Is Nothing Then Return
            m_ShowingValue = True
            Try
                MyBase.Text = m_Properties.FormatValue(m_EditValue, editing)
            Finally
                m_ShowingValue = False
            End Try
        End Sub

        ''' <summary>A value parsed from typed text, before it becomes EditValue.</summary>
        Protected Overridable Function AdjustParsedValue(ByVal value As Object) As Object
            Return value
        End Function

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If m_Properties IsNot Nothing AndAlso Not m_ShowingValue Then
                If Focused Then m_IsModified = True
                Dim value As Object = Nothing
                If m_Properties.ParseValue(Me, MyBase.Text, value) Then SetValue(AdjustParsedValue(value), False)
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            If Not m_IsModified Then ShowValue(True)
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnValidated(ByVal e As EventArgs)
            MyBase.OnValidated(e)
            m_IsModified = False
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            ShowValue(False)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            ' A numeric mask takes digits, signs and separators only.
            If m_Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric AndAlso Not (Char.IsDigit(e.KeyChar) OrElse "-+.,".IndexOf(e.KeyChar) >= 0) Then
                e.Handled = True
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse e.KeyCode <> Keys.Enter OrElse e.Alt OrElse e.Control Then Return
            If m_Properties.ValidateOnEnterKey Then DoValidate()
            If m_EnterMoveNextControl AndAlso Not (Multiline AndAlso AcceptsReturn) Then
                e.Handled = True
                e.SuppressKeyPress = True
                MoveNext(Me, Not e.Shift)
            End If
        End Sub

        Private Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            ApplyProperties()
        End Sub

        ''' <summary>Applies the Properties settings to the text box.</summary>
        Protected Overridable Sub ApplyProperties()
            [ReadOnly] = m_Properties.ReadOnly
            PasswordChar = m_Properties.PasswordChar
            m_Properties.Appearance.ApplyTo(Me)
            TextAlign = ToTextAlign(m_Properties.Appearance, TextAlign)
            If Not Focused Then ShowValue(False)
        End Sub
    End Class

    ''' <summary>A multi-line text editor.</summary>
    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemMemoEdit()
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties() As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

    End Class

    ''' <summary>A date editor: EditValue is a Date (Nothing when empty), typed as text in the short date pattern.</summary>
    Public Class DateEdit
        Inherits TextEdit

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemDateEdit()
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties() As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' A time editor: EditValue is a Date whose time is typed; the date part of the previous value is kept.
    ''' </summary>
    Public Class TimeEdit
        Inherits TextEdit

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTimeEdit()
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties() As RepositoryItemTimeEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property

        Protected Overrides Function AdjustParsedValue(ByVal value As Object) As Object
            If TypeOf value Is Date AndAlso TypeOf EditValue Is Date Then
                Return CDate(EditValue).Date.Add(CDate(value).TimeOfDay)
            End If
            Return value
        End Function
    End Class

    ''' <summary>A number editor: EditValue is a Decimal; the Up and Down keys add or take 1.</summary>
    Public Class SpinEdit
        Inherits TextEdit

        Public Sub New()
            TextAlign = HorizontalAlignment.Right
            EditValue = 0D
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemSpinEdit()
        End Function

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Shadows ReadOnly Property Properties() As RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property

        Private Property Value() As Decimal
            Get
                If EditValue Is Nothing OrElse TypeOf EditValue Is DBNull Then Return 0D
                Try
                    Return Convert.ToDecimal(EditValue)
                Catch ex As FormatException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                EditValue = Properties.CheckRange(value)
            End Set
        End Property

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If Not [ReadOnly] AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) Then
                Value = Value + If(e.KeyCode = Keys.Up, 1D, -1D)
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class

End Namespace
