' Stands in for DevExpress.XtraEditors.Controls, .Mask and .DXErrorProvider (DevExpress WinForms): the
' editors' helper objects (items, columns, buttons, event arguments), mask settings and the error provider,
' the last over System.Windows.Forms.ErrorProvider.

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>
    ''' DevExpress BorderStyles has more members, such as Simple and Style3D, than the three here.
    ''' </summary>
    Public Enum BorderStyles
        NoBorder
        Flat
        [Default]
    End Enum

    ''' <summary>
    ''' DevExpress ButtonPredefines has many kinds, such as Ellipsis and Close, but this stub has
    ''' only Combo.
    ''' </summary>
    Public Enum ButtonPredefines
        Combo
    End Enum

    ''' <summary>
    ''' DevExpress TextEditStyles also has DisableTextEditor, which this stub does not have.
    ''' </summary>
    Public Enum TextEditStyles
        Standard
        HideTextEditor
    End Enum

    Public Enum SearchMode
        OnlyInPopup
        AutoComplete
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

    ''' <summary>Arguments of a checked list's ItemCheck: the item whose check changes.</summary>
    Public Class ItemCheckEventArgs
        Inherits EventArgs

        Private ReadOnly m_Index As Integer

        Public Sub New(ByVal index As Integer)
            m_Index = index
        End Sub

        Public ReadOnly Property Index() As Integer
            Get
                Return m_Index
            End Get
        End Property
    End Class

    Public Delegate Sub ItemCheckEventHandler(ByVal sender As Object, ByVal e As ItemCheckEventArgs)

    ''' <summary>A button of a button editor; the WinForms control draws its own drop-down button.</summary>
    Public Class EditorButton
        ''' <summary>
        ''' This stub ignores the kind, while the DevExpress EditorButton keeps it in its Kind
        ''' property.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines)
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Sub AddRange(ByVal buttons() As EditorButton)
            For Each b As EditorButton In buttons
                Add(b)
            Next
        End Sub
    End Class

    ''' <summary>A column of a lookup editor's drop-down list; its format applies to the text shown.</summary>
    Public Class LookUpColumnInfo
        Private ReadOnly m_FieldName As String
        Private ReadOnly m_FormatType As DevExpress.Utils.FormatType
        Private ReadOnly m_FormatString As String = ""

        Public Sub New(ByVal fieldName As String, ByVal caption As String)
            m_FieldName = fieldName
        End Sub

        ''' <summary>
        ''' This stub ignores the caption, width, visibility and alignment, while DevExpress keeps
        ''' each of them as a property of the column.
        ''' </summary>
        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As DevExpress.Utils.FormatType, ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As DevExpress.Utils.HorzAlignment)
            m_FieldName = fieldName
            m_FormatType = formatType
            m_FormatString = If(formatString, "")
        End Sub

        ''' <summary>
        ''' These properties are Friend in this stub, while DevExpress LookUpColumnInfo exposes
        ''' FieldName, FormatType and FormatString as public properties.
        ''' </summary>
        Friend ReadOnly Property FieldName() As String
            Get
                Return m_FieldName
            End Get
        End Property

        Friend ReadOnly Property FormatType() As DevExpress.Utils.FormatType
            Get
                Return m_FormatType
            End Get
        End Property

        Friend ReadOnly Property FormatString() As String
            Get
                Return m_FormatString
            End Get
        End Property
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)

        Public Sub AddRange(ByVal columns() As LookUpColumnInfo)
            For Each c As LookUpColumnInfo In columns
                Add(c)
            Next
        End Sub

        Friend Function Find(ByVal fieldName As String) As LookUpColumnInfo
            For Each c As LookUpColumnInfo In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>One choice of a radio group: the value it stands for and its caption.</summary>
    Public Class RadioGroupItem
        Private ReadOnly m_Value As Object
        Private ReadOnly m_Description As String

        Public Sub New(ByVal value As Object, ByVal description As String)
            m_Value = value
            m_Description = If(description, "")
        End Sub

        ''' <summary>
        ''' Value and Description are read-only and Friend in this stub, while DevExpress
        ''' RadioGroupItem exposes both as public properties that can be set.
        ''' </summary>
        Friend ReadOnly Property Value() As Object
            Get
                Return m_Value
            End Get
        End Property

        Friend ReadOnly Property Description() As String
            Get
                Return m_Description
            End Get
        End Property
    End Class

    ''' <summary>A list that tells its owner when it changes.</summary>
    Public Class NotifyingCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Friend Event CollectionChanged As EventHandler
        Private m_Adding As Boolean

        Public Sub AddRange(ByVal items() As T)
            m_Adding = True
            Try
                For Each o As T In items
                    Add(o)
                Next
            Finally
                m_Adding = False
            End Try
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
            If Not m_Adding Then RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The items of a combo box editor.</summary>
    Public Class ComboBoxItemCollection
        Inherits NotifyingCollection(Of Object)
    End Class

    ''' <summary>The items of a radio group.</summary>
    Public Class RadioGroupItemCollection
        Inherits NotifyingCollection(Of RadioGroupItem)

        Friend Function GetItemIndexByValue(ByVal value As Object) As Integer
            For i As Integer = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) Then Return i
            Next
            Return -1
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    ''' <summary>
    ''' DevExpress MaskType also has Simple, Regular and RegEx masks, among others.
    ''' </summary>
    Public Enum MaskType
        None
        DateTime
        Numeric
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

        Friend Event Changed As EventHandler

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

        ''' <summary>
        ''' This property is Friend in this stub, while in DevExpress UseMaskAsDisplayFormat is a
        ''' public property.
        ''' </summary>
        Friend Property UseMaskAsDisplayFormat() As Boolean
            Get
                Return m_UseMaskAsDisplayFormat
            End Get
            Set(ByVal value As Boolean)
                m_UseMaskAsDisplayFormat = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider

    ''' <summary>
    ''' DevExpress ErrorType also has None, Information, Critical and user-defined kinds, which this
    ''' stub does not have.
    ''' </summary>
    Public Enum ErrorType
        [Default]
        Warning
    End Enum

    ''' <summary>
    ''' Shows an error icon with its text beside a control, over System.Windows.Forms.ErrorProvider. A warning
    ''' shows the warning icon (through a second provider); setting either kind of text clears the other.
    ''' </summary>
    Public Class DXErrorProvider
        Inherits ErrorProvider
        Implements ISupportInitialize

        ''' <summary>
        ''' DevExpress DXErrorProvider is a component of its own, not a subclass of the WinForms
        ''' ErrorProvider as it is in this stub.
        ''' </summary>
        Private ReadOnly m_Warnings As New ErrorProvider()

        Public Sub New()
            BlinkStyle = ErrorBlinkStyle.NeverBlink
            m_Warnings.BlinkStyle = ErrorBlinkStyle.NeverBlink
            m_Warnings.Icon = SystemIcons.Warning
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Shadows Property ContainerControl() As ContainerControl
            Get
                Return MyBase.ContainerControl
            End Get
            Set(ByVal value As ContainerControl)
                MyBase.ContainerControl = value
                m_Warnings.ContainerControl = value
            End Set
        End Property

        Public Overloads Sub SetError(ByVal control As Control, ByVal errorText As String)
            SetError(control, errorText, ErrorType.Default)
        End Sub

        Public Overloads Sub SetError(ByVal control As Control, ByVal errorText As String, ByVal errorType As ErrorType)
            If control Is Nothing Then Return
            Dim text As String = If(errorText, "")
            MyBase.SetError(control, If(errorType = ErrorType.Warning, "", text))
            m_Warnings.SetError(control, If(errorType = ErrorType.Warning, text, ""))
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then m_Warnings.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Private Sub BeginInitCore() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInitCore() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
