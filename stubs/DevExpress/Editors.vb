' Stands in for the other controls of DevExpress.XtraEditors (DevExpress WinForms): CheckEdit over
' System.Windows.Forms.CheckBox, RadioGroup over a Panel of RadioButtons, LabelControl over Label and
' CheckedListBoxControl over CheckedListBox.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' This stub's LabelAutoSizeMode has only Default and None, while DevExpress's enum also has
    ''' Horizontal and Vertical, which let the label grow along one direction only.
    ''' </summary>
    Public Enum LabelAutoSizeMode
        [Default]
        None
    End Enum

    ''' <summary>
    ''' A check box whose EditValue is a Boolean (Checked). Set to Nothing or DBNull it is unchecked; a number
    ''' other than 0 or the text "True" checks it. Properties.Caption is its text.
    ''' </summary>
    <DefaultBindingProperty("EditValue"), DefaultEvent("CheckedChanged")>
    Public Class CheckEdit
        Inherits CheckBox

        Private ReadOnly m_Properties As RepositoryItemCheckEdit
        Private ReadOnly m_Binding As EditValueBinding

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            m_Properties = New RepositoryItemCheckEdit()
            m_Binding = New EditValueBinding(Me)
            Text = m_Properties.Caption
            AddHandler m_Properties.PropertiesChanged, AddressOf OnPropertiesChanged
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties() As RepositoryItemCheckEdit
            Get
                Return m_Properties
            End Get
        End Property

        <Bindable(True), Browsable(True)>
        Public Property EditValue() As Object
            Get
                Return Checked
            End Get
            Set(ByVal value As Object)
                m_Binding.BeginSet()
                Checked = ToChecked(value)
                m_Binding.EndSet()
            End Set
        End Property

        Private Shared Function ToChecked(ByVal value As Object) As Boolean
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
            If TypeOf value Is Boolean Then Return CBool(value)
            If TypeOf value Is String Then
                Dim b As Boolean
                If Boolean.TryParse(DirectCast(value, String).Trim(), b) Then Return b
                Dim d As Double
                If Double.TryParse(DirectCast(value, String), d) Then Return d <> 0
                Return False
            End If
            Try
                Return Convert.ToDouble(value) <> 0
            Catch ex As InvalidCastException
                Return False
            End Try
        End Function

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            m_Binding.ValueChanged()
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            Text = m_Properties.Caption
            AutoCheck = Not m_Properties.ReadOnly
            m_Properties.Appearance.ApplyTo(Me)
        End Sub
    End Class

    ''' <summary>
    ''' A group of option buttons built from Properties.Items. SelectedIndex is the checked item (-1 for none)
    ''' and EditValue that item's Value (at first Nothing, so the first item whose Value is Nothing is
    ''' checked); SelectedIndexChanged and EditValueChanged tell of a change.
    ''' </summary>
    <DefaultBindingProperty("EditValue"), DefaultEvent("SelectedIndexChanged")>
    Public Class RadioGroup
        Inherits Panel

        Private ReadOnly m_Properties As RepositoryItemRadioGroup
        Private ReadOnly m_Binding As EditValueBinding
        Private ReadOnly m_Buttons As New List(Of RadioButton)
        Private m_SelectedIndex As Integer = -1
        Private m_Updating As Boolean

        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            m_Properties = New RepositoryItemRadioGroup()
            m_Binding = New EditValueBinding(Me)
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler m_Properties.ItemsChanged, AddressOf OnItemsChanged
            AddHandler m_Properties.PropertiesChanged, AddressOf OnPropertiesChanged
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties() As RepositoryItemRadioGroup
            Get
                Return m_Properties
            End Get
        End Property

        <Browsable(False)>
        Public Property SelectedIndex() As Integer
            Get
                Return m_SelectedIndex
            End Get
            Set(ByVal value As Integer)
                If value < -1 OrElse value >= m_Buttons.Count Then value = -1
                If value = m_SelectedIndex Then Return
                m_SelectedIndex = value
                m_Updating = True
                Try
                    For i As Integer = 0 To m_Buttons.Count - 1
                        m_Buttons(i).Checked = (i = value)
                    Next
                Finally
                    m_Updating = False
                End Try
                m_Binding.ValueChanged()
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        <Bindable(True), Browsable(True)>
        Public Property EditValue() As Object
            Get
                If m_SelectedIndex < 0 OrElse m_SelectedIndex >= m_Properties.Items.Count Then Return Nothing
                Return m_Properties.Items(m_SelectedIndex).Value
            End Get
            Set(ByVal value As Object)
                m_Binding.BeginSet()
                SelectedIndex = m_Properties.Items.GetItemIndexByValue(value)
                m_Binding.EndSet()
            End Set
        End Property

        Private Sub OnItemsChanged(ByVal sender As Object, ByVal e As EventArgs)
            SuspendLayout()
            For Each b As RadioButton In m_Buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            m_Buttons.Clear()
            ' With no EditValue given, the item whose Value is Nothing is the one it matches.
            If m_SelectedIndex = -1 Then m_SelectedIndex = m_Properties.Items.GetItemIndexByValue(Nothing)
            For i As Integer = 0 To m_Properties.Items.Count - 1
                Dim b As New RadioButton()
                b.Text = m_Properties.Items(i).Description
                b.AutoSize = False
                b.Checked = (i = m_SelectedIndex)
                b.Tag = i
                AddHandler b.CheckedChanged, AddressOf OnButtonCheckedChanged
                m_Buttons.Add(b)
                Controls.Add(b)
            Next
            If m_SelectedIndex >= m_Buttons.Count Then m_SelectedIndex = -1
            ArrangeButtons()
            ResumeLayout()
        End Sub

        Private Sub OnButtonCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim b As RadioButton = DirectCast(sender, RadioButton)
            If m_Updating OrElse Not b.Checked Then Return
            SelectedIndex = CInt(b.Tag)
        End Sub

        ''' <summary>Spreads the buttons evenly: Properties.Columns per row (all in one row when 0).</summary>
        Private Sub ArrangeButtons()
            Dim n As Integer = m_Buttons.Count
            If n = 0 Then Return
            Dim cols As Integer = If(m_Properties.Columns > 0, Math.Min(m_Properties.Columns, n), n)
            Dim rows As Integer = (n + cols - 1) \ cols
            Dim area As Rectangle = DisplayRectangle
            Dim w As Integer = Math.Max(1, area.Width \ cols)
            Dim h As Integer = Math.Max(1, area.Height \ rows)
            For i As Integer = 0 To n - 1
                m_Buttons(i).Bounds = New Rectangle(area.Left + (i Mod cols) * w + 2, area.Top + (i \ cols) * h, w - 2, h)
            Next
        End Sub

        Protected Overrides Sub OnResize(ByVal eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            ArrangeButtons()
        End Sub

        Private Sub OnPropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            BorderStyle = If(m_Properties.BorderStyle = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            m_Properties.Appearance.ApplyTo(Me)
            For Each b As RadioButton In m_Buttons
                b.Enabled = Not m_Properties.ReadOnly
            Next
        End Sub
    End Class

    ''' <summary>A label whose Appearance sets its colours and alignment.</summary>
    Public Class LabelControl
        Inherits Label

        Private ReadOnly m_Appearance As New AppearanceObject()
        Private m_AutoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default

        Public Sub New()
            AutoSize = True
            AddHandler m_Appearance.Changed, AddressOf OnAppearanceChanged
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Appearance() As AppearanceObject
            Get
                Return m_Appearance
            End Get
        End Property

        ''' <summary>None keeps the size it is given; otherwise the label sizes itself to its text.</summary>
        Public Property AutoSizeMode() As LabelAutoSizeMode
            Get
                Return m_AutoSizeMode
            End Get
            Set(ByVal value As LabelAutoSizeMode)
                m_AutoSizeMode = value
                AutoSize = (value <> LabelAutoSizeMode.None)
            End Set
        End Property

        Private Sub OnAppearanceChanged(ByVal sender As Object, ByVal e As EventArgs)
            m_Appearance.ApplyTo(Me)
            ' Only the horizontal alignment is mapped, and the vertical part is always Middle, so
            ' TextOptions.VAlignment is ignored here although DevExpress honours it. An HAlignment
            ' of Default leaves TextAlign as it was.
            Select Case m_Appearance.TextOptions.HAlignment
                Case HorzAlignment.Center
                    TextAlign = ContentAlignment.MiddleCenter
                Case HorzAlignment.Far
                    TextAlign = ContentAlignment.MiddleRight
                Case HorzAlignment.Near
                    TextAlign = ContentAlignment.MiddleLeft
            End Select
        End Sub
    End Class

    ''' <summary>
    ''' A checked list bound through DataSource, DisplayMember and ValueMember. CheckedItems gives the
    ''' ValueMember values of the checked items; ItemCheck tells of a check change as it happens.
    ''' </summary>
    Public Class BaseCheckedListBoxControl
        Inherits CheckedListBox

        Private ReadOnly m_LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()

        Public Shadows Event ItemCheck As DevExpress.XtraEditors.Controls.ItemCheckEventHandler

        Public Sub New()
            CheckOnClick = True
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property LookAndFeel() As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return m_LookAndFeel
            End Get
        End Property

        <Browsable(False)>
        Public ReadOnly Property ItemCount() As Integer
            Get
                Return Items.Count
            End Get
        End Property

        ''' <summary>The ValueMember value of an item (the item itself when ValueMember is not set).</summary>
        Friend Function GetItemValue(ByVal index As Integer) As Object
            Dim item As Object = Items(index)
            If String.IsNullOrEmpty(ValueMember) Then Return item
            Return FilterItemOnProperty(item, ValueMember)
        End Function

        <Browsable(False)>
        Public Shadows ReadOnly Property CheckedItems() As CheckedItemCollection
            Get
                Return New CheckedItemCollection(Me)
            End Get
        End Property

        Private m_bApplying As Boolean

        ''' <summary>
        ''' DevExpress raises ItemCheck once the item's state has changed (WinForms raises its own
        ''' before), so a handler that sets other items sees the new state: it is applied first.
        ''' </summary>
        Protected Overrides Sub OnItemCheck(ByVal ice As System.Windows.Forms.ItemCheckEventArgs)
            MyBase.OnItemCheck(ice)
            If m_bApplying Then Return
            m_bApplying = True
            Try
                SetItemCheckState(ice.Index, ice.NewValue)
            Finally
                m_bApplying = False
            End Try
            RaiseEvent ItemCheck(Me, New DevExpress.XtraEditors.Controls.ItemCheckEventArgs(ice.Index))
        End Sub

        ''' <summary>The values (ValueMember) of the checked items, in list order.</summary>
        Public Shadows Class CheckedItemCollection
            Private ReadOnly m_Values As New List(Of Object)

            Friend Sub New(ByVal owner As BaseCheckedListBoxControl)
                For Each index As Integer In owner.CheckedIndices
                    m_Values.Add(owner.GetItemValue(index))
                Next
            End Sub

            Public ReadOnly Property Count() As Integer
                Get
                    Return m_Values.Count
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal index As Integer) As Object
                Get
                    Return m_Values(index)
                End Get
            End Property
        End Class
    End Class

    Public Class CheckedListBoxControl
        Inherits BaseCheckedListBoxControl
        Implements ISupportInitialize

        ''' <summary>
        ''' BeginInit and EndInit have empty bodies in this stub, so each setting made between them
        ''' takes effect at once. DevExpress's control holds back its updates until EndInit.
        ''' </summary>
        Private Sub BeginInitCore() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInitCore() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
