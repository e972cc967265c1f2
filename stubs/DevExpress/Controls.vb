' Stands in for DevExpress.XtraEditors.Controls, .Mask and .DXErrorProvider (DevExpress WinForms): the
' editors' helper objects (items, columns, buttons, event arguments), mask settings and the error provider,
' the last over System.Windows.Forms.ErrorProvider.

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        [Default]
    End Enum

    Public Enum ButtonPredefines
        Glyph
        Close
        Right
        Left
        Up
        Down
        Ellipsis
        Combo
        SpinUp
        SpinDown
        SpinRight
        SpinLeft
        Undo
        Redo
        Delete
        Search
        OK
        Plus
        Minus
        Clear
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum SearchMode
        OnlyInPopup
        AutoComplete
        AutoFilter
    End Enum

    ''' <summary>Arguments of ParseEditValue: the value to convert, and whether the handler converted it.</summary>
    Public Class ConvertEditValueEventArgs
        Inherits EventArgs

        Private m_Value As Object
        Private m_Handled As Boolean

        Public Sub New(ByVal value As Object)
            m_Value = value
        End Sub

        Public Property Value() As Object
            Get
                Return m_Value
            End Get
            Set(ByVal value As Object)
                m_Value = value
            End Set
        End Property

        Public Property Handled() As Boolean
            Get
                Return m_Handled
            End Get
            Set(ByVal value As Boolean)
                m_Handled = value
            End Set
        End Property
    End Class

    Public Delegate Sub ConvertEditValueEventHandler(ByVal sender As Object, ByVal e As ConvertEditValueEventArgs)

    ''' <summary>Arguments of a checked list's ItemCheck: the item and its new state.</summary>
    Public Class ItemCheckEventArgs
        Inherits EventArgs

        Private ReadOnly m_Index As Integer
        Private ReadOnly m_State As CheckState

        Public Sub New(ByVal index As Integer, ByVal state As CheckState)
            m_Index = index
            m_State = state
        End Sub

        Public ReadOnly Property Index() As Integer
            Get
                Return m_Index
            End Get
        End Property

        Public ReadOnly Property State() As CheckState
            Get
                Return m_State
            End Get
        End Property
    End Class

    Public Delegate Sub ItemCheckEventHandler(ByVal sender As Object, ByVal e As ItemCheckEventArgs)

    ''' <summary>A button of a button editor (only its kind is kept; the WinForms control draws its own).</summary>
    Public Class EditorButton
        Private m_Kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Private m_Visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            m_Kind = kind
        End Sub

        Public Property Kind() As ButtonPredefines
            Get
                Return m_Kind
            End Get
            Set(ByVal value As ButtonPredefines)
                m_Kind = value
            End Set
        End Property

        Public Property Visible() As Boolean
            Get
                Return m_Visible
            End Get
            Set(ByVal value As Boolean)
                m_Visible = value
            End Set
        End Property
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Sub AddRange(ByVal buttons() As EditorButton)
            For Each b As EditorButton In buttons
                Add(b)
            Next
        End Sub
    End Class

    ''' <summary>A column of a lookup editor's drop-down list.</summary>
    Public Class LookUpColumnInfo
        Private m_FieldName As String = ""
        Private m_Caption As String = ""
        Private m_Width As Integer = 20
        Private m_FormatType As DevExpress.Utils.FormatType
        Private m_FormatString As String = ""
        Private m_Visible As Boolean = True
        Private m_Alignment As DevExpress.Utils.HorzAlignment

        Public Sub New()
        End Sub

        Public Sub New(ByVal fieldName As String)
            m_FieldName = fieldName
            m_Caption = fieldName
        End Sub

        Public Sub New(ByVal fieldName As String, ByVal caption As String)
            m_FieldName = fieldName
            m_Caption = caption
        End Sub

        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As DevExpress.Utils.FormatType, ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As DevExpress.Utils.HorzAlignment)
            m_FieldName = fieldName
            m_Caption = caption
            m_Width = width
            m_FormatType = formatType
            m_FormatString = If(formatString, "")
            m_Visible = visible
            m_Alignment = alignment
        End Sub

        Public Property FieldName() As String
            Get
                Return m_FieldName
            End Get
            Set(ByVal value As String)
                m_FieldName = value
            End Set
        End Property

        Public Property Caption() As String
            Get
                Return m_Caption
            End Get
            Set(ByVal value As String)
                m_Caption = value
            End Set
        End Property

        Public Property Width() As Integer
            Get
                Return m_Width
            End Get
            Set(ByVal value As Integer)
                m_Width = value
            End Set
        End Property

        Public Property FormatType() As DevExpress.Utils.FormatType
            Get
                Return m_FormatType
            End Get
            Set(ByVal value As DevExpress.Utils.FormatType)
                m_FormatType = value
            End Set
        End Property

        Public Property FormatString() As String
            Get
                Return m_FormatString
            End Get
            Set(ByVal value As String)
                m_FormatString = value
            End Set
        End Property

        Public Property Visible() As Boolean
            Get
                Return m_Visible
            End Get
            Set(ByVal value As Boolean)
                m_Visible = value
            End Set
        End Property

        Public Property Alignment() As DevExpress.Utils.HorzAlignment
            Get
                Return m_Alignment
            End Get
            Set(ByVal value As DevExpress.Utils.HorzAlignment)
                m_Alignment = value
            End Set
        End Property
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)

        Public Sub AddRange(ByVal columns() As LookUpColumnInfo)
            For Each c As LookUpColumnInfo In columns
                Add(c)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As LookUpColumnInfo
            Get
                For Each c As LookUpColumnInfo In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>One choice of a radio group: the value it stands for and its caption.</summary>
    Public Class RadioGroupItem
        Private m_Value As Object
        Private m_Description As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal value As Object, ByVal description As String)
            m_Value = value
            m_Description = If(description, "")
        End Sub

        Public Property Value() As Object
            Get
                Return m_Value
            End Get
            Set(ByVal value As Object)
                m_Value = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return m_Description
            End Get
            Set(ByVal value As String)
                m_Description = If(value, "")
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return m_Description
        End Function
    End Class

    ''' <summary>A list that tells its owner when it changes.</summary>
    Public Class NotifyingCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Public Event CollectionChanged As EventHandler
        Private m_UpdateCount As Integer

        Public Sub AddRange(ByVal items() As T)
            m_UpdateCount += 1
            Try
                For Each o As T In items
                    Add(o)
                Next
            Finally
                m_UpdateCount -= 1
            End Try
            OnChanged()
        End Sub

        Public Sub BeginUpdate()
            m_UpdateCount += 1
        End Sub

        Public Sub EndUpdate()
            m_UpdateCount -= 1
            OnChanged()
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub

        Private Sub OnChanged()
            If m_UpdateCount = 0 Then RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The items of a combo box editor.</summary>
    Public Class ComboBoxItemCollection
        Inherits NotifyingCollection(Of Object)
    End Class

    ''' <summary>The items of a radio group.</summary>
    Public Class RadioGroupItemCollection
        Inherits NotifyingCollection(Of RadioGroupItem)

        Public Overloads Sub Add(ByVal value As Object, ByVal description As String)
            Add(New RadioGroupItem(value, description))
        End Sub

        Public Function GetItemIndexByValue(ByVal value As Object) As Integer
            For i As Integer = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) Then Return i
            Next
            Return -1
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
    End Enum

    ''' <summary>
    ''' The input mask of a text editor. A Numeric mask takes numbers only and gives the editor a Decimal
    ''' value; DateTime takes a date. EditMask is the .NET format the value is shown with.
    ''' </summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class MaskProperties
        Private m_EditMask As String = ""
        Private m_MaskType As MaskType = MaskType.None
        Private m_SaveLiteral As Boolean = True
        Private m_ShowPlaceHolders As Boolean = True
        Private m_UseMaskAsDisplayFormat As Boolean
        Private m_IgnoreMaskBlank As Boolean = True
        Private m_BeepOnError As Boolean
        Private m_PlaceHolder As Char = "_"c

        Public Event Changed As EventHandler

        Public Property EditMask() As String
            Get
                Return m_EditMask
            End Get
            Set(ByVal value As String)
                m_EditMask = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property MaskType() As MaskType
            Get
                Return m_MaskType
            End Get
            Set(ByVal value As MaskType)
                m_MaskType = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SaveLiteral() As Boolean
            Get
                Return m_SaveLiteral
            End Get
            Set(ByVal value As Boolean)
                m_SaveLiteral = value
            End Set
        End Property

        Public Property ShowPlaceHolders() As Boolean
            Get
                Return m_ShowPlaceHolders
            End Get
            Set(ByVal value As Boolean)
                m_ShowPlaceHolders = value
            End Set
        End Property

        Public Property UseMaskAsDisplayFormat() As Boolean
            Get
                Return m_UseMaskAsDisplayFormat
            End Get
            Set(ByVal value As Boolean)
                m_UseMaskAsDisplayFormat = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property IgnoreMaskBlank() As Boolean
            Get
                Return m_IgnoreMaskBlank
            End Get
            Set(ByVal value As Boolean)
                m_IgnoreMaskBlank = value
            End Set
        End Property

        Public Property BeepOnError() As Boolean
            Get
                Return m_BeepOnError
            End Get
            Set(ByVal value As Boolean)
                m_BeepOnError = value
            End Set
        End Property

        Public Property PlaceHolder() As Char
            Get
                Return m_PlaceHolder
            End Get
            Set(ByVal value As Char)
                m_PlaceHolder = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider

    Public Enum ErrorType
        None
        [Default]
        Information
        Warning
        Critical
        User1
        User2
        User3
        User4
        User5
        User6
        User7
        User8
        User9
    End Enum

    ''' <summary>
    ''' Shows an error icon with its text beside a control, over System.Windows.Forms.ErrorProvider. Each
    ''' control's error type is kept; a warning shows the same icon as an error.
    ''' </summary>
    Public Class DXErrorProvider
        Inherits ErrorProvider
        Implements ISupportInitialize

        Private ReadOnly m_ErrorTypes As New Dictionary(Of Control, ErrorType)

        Public Sub New()
            BlinkStyle = ErrorBlinkStyle.NeverBlink
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Overloads Sub SetError(ByVal control As Control, ByVal errorText As String)
            SetError(control, errorText, ErrorType.Default)
        End Sub

        Public Overloads Sub SetError(ByVal control As Control, ByVal errorText As String, ByVal errorType As ErrorType)
            If control Is Nothing Then Return
            If String.IsNullOrEmpty(errorText) Then errorType = ErrorType.None
            m_ErrorTypes(control) = errorType
            MyBase.SetError(control, If(errorText, ""))
        End Sub

        Public Function GetErrorType(ByVal control As Control) As ErrorType
            Dim value As ErrorType = ErrorType.None
            If control IsNot Nothing Then m_ErrorTypes.TryGetValue(control, value)
            Return value
        End Function

        ''' <summary>True while any control shows an error (warnings and information are not errors).</summary>
        Public ReadOnly Property HasErrors() As Boolean
            Get
                For Each pair As KeyValuePair(Of Control, ErrorType) In m_ErrorTypes
                    If pair.Value = ErrorType.Default OrElse pair.Value = ErrorType.Critical Then
                        If GetError(pair.Key).Length > 0 Then Return True
                    End If
                Next
                Return False
            End Get
        End Property

        Public Sub ClearErrors()
            For Each c As Control In New List(Of Control)(m_ErrorTypes.Keys)
                SetError(c, "")
            Next
        End Sub

        Private Sub BeginInitCore() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInitCore() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
