' Stands in for DevExpress.Utils (DevExpress WinForms): format settings, alignments, appearance settings
' and the tool-tip controller, the last over System.Windows.Forms.ToolTip.
Imports System.Globalization

Namespace DevExpress.Utils

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum ToolTipIconType
        None
        Asterisk
        [Error]
        Hand
        Information
        WindLogo
    End Enum

    Public Enum ToolTipIconSize
        ''' <summary>
        ''' Only Small is defined here, while the DevExpress enumeration also has Large; the
        ''' controller below only stores the size and never uses it to choose an icon.
        ''' </summary>
        Small
    End Enum

    ''' <summary>How a value is turned into text: a .NET format string applied to the value.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class FormatInfo
        Private m_FormatType As FormatType = FormatType.None
        Private m_FormatString As String = ""

        Friend Event Changed As EventHandler

        Public Property FormatType() As FormatType
            Get
                Return m_FormatType
            End Get
            Set(ByVal value As FormatType)
                m_FormatType = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FormatString() As String
            Get
                Return m_FormatString
            End Get
            Set(ByVal value As String)
                m_FormatString = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The value as text; Nothing and DBNull give an empty string.</summary>
        Friend Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If m_FormatType = FormatType.None OrElse m_FormatString.Length = 0 Then Return value.ToString()
            Try
                If m_FormatString.Contains("{0") Then Return String.Format(CultureInfo.CurrentCulture, m_FormatString, value)
                If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(m_FormatString, CultureInfo.CurrentCulture)
            Catch ex As FormatException
            End Try
            Return value.ToString()
        End Function
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class AppearanceOptions
        Private ReadOnly m_Owner As AppearanceObject
        Private m_UseBackColor, m_UseForeColor, m_UseTextOptions As Boolean

        Friend Sub New(ByVal owner As AppearanceObject)
            m_Owner = owner
        End Sub

        Public Property UseBackColor() As Boolean
            Get
                Return m_UseBackColor
            End Get
            Set(ByVal value As Boolean)
                m_UseBackColor = value
                m_Owner.OnChanged()
            End Set
        End Property

        Public Property UseForeColor() As Boolean
            Get
                Return m_UseForeColor
            End Get
            Set(ByVal value As Boolean)
                m_UseForeColor = value
                m_Owner.OnChanged()
            End Set
        End Property

        Public Property UseTextOptions() As Boolean
            Get
                Return m_UseTextOptions
            End Get
            Set(ByVal value As Boolean)
                m_UseTextOptions = value
                m_Owner.OnChanged()
            End Set
        End Property

        Friend Sub Assign(ByVal source As AppearanceOptions)
            m_UseBackColor = source.m_UseBackColor
            m_UseForeColor = source.m_UseForeColor
            m_UseTextOptions = source.m_UseTextOptions
        End Sub
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class TextOptions
        Private ReadOnly m_Owner As AppearanceObject
        Private m_HAlignment As HorzAlignment = HorzAlignment.Default

        Friend Sub New(ByVal owner As AppearanceObject)
            m_Owner = owner
        End Sub

        Public Property HAlignment() As HorzAlignment
            Get
                Return m_HAlignment
            End Get
            Set(ByVal value As HorzAlignment)
                m_HAlignment = value
                m_Owner.OnChanged()
            End Set
        End Property

        Friend Sub Assign(ByVal source As TextOptions)
            m_HAlignment = source.m_HAlignment
        End Sub
    End Class

    ''' <summary>Colours and text alignment of one element; Changed tells the owner to apply them.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class AppearanceObject
        Private m_BackColor As Color = Color.Empty
        Private m_ForeColor As Color = Color.Empty
        Private ReadOnly m_Options As AppearanceOptions
        Private ReadOnly m_TextOptions As TextOptions

        Friend Event Changed As EventHandler

        Public Sub New()
            m_Options = New AppearanceOptions(Me)
            m_TextOptions = New TextOptions(Me)
        End Sub

        Public Property BackColor() As Color
            Get
                Return m_BackColor
            End Get
            Set(ByVal value As Color)
                ' Setting a colour leaves Options.UseBackColor and Options.UseForeColor as they
                ' are. In DevExpress, assigning BackColor or ForeColor also turns the matching Use
                ' option on. Here ApplyTo and the grid decide by whether the colour is empty, not
                ' by the Use options.
                m_BackColor = value
                OnChanged()
            End Set
        End Property

        Public Property ForeColor() As Color
            Get
                Return m_ForeColor
            End Get
            Set(ByVal value As Color)
                m_ForeColor = value
                OnChanged()
            End Set
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Options() As AppearanceOptions
            Get
                Return m_Options
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property TextOptions() As TextOptions
            Get
                Return m_TextOptions
            End Get
        End Property

        ''' <summary>Takes over every setting of another appearance.</summary>
        Public Sub Assign(ByVal source As AppearanceObject)
            If source Is Nothing Then Return
            m_BackColor = source.m_BackColor
            m_ForeColor = source.m_ForeColor
            m_Options.Assign(source.m_Options)
            m_TextOptions.Assign(source.m_TextOptions)
            OnChanged()
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The WinForms alignment matching TextOptions.HAlignment, Left when it is Default.</summary>
        Friend Function HorizontalAlignment() As System.Windows.Forms.HorizontalAlignment
            Select Case m_TextOptions.HAlignment
                Case HorzAlignment.Center
                    Return System.Windows.Forms.HorizontalAlignment.Center
                Case HorzAlignment.Far
                    Return System.Windows.Forms.HorizontalAlignment.Right
                Case Else
                    Return System.Windows.Forms.HorizontalAlignment.Left
            End Select
        End Function

        ''' <summary>Copies the colours that this appearance sets onto a control.</summary>
        Friend Sub ApplyTo(ByVal control As Control)
            If Not m_BackColor.IsEmpty Then control.BackColor = m_BackColor
            If Not m_ForeColor.IsEmpty Then control.ForeColor = m_ForeColor
        End Sub
    End Class

    ''' <summary>
    ''' Shows tool tips for controls, over one System.Windows.Forms.ToolTip. The icon type of each control
    ''' is shown as the tip's icon.
    ''' </summary>
    Public Class ToolTipController
        Inherits Component

        Private ReadOnly m_ToolTip As New ToolTip()
        Private ReadOnly m_IconTypes As New Dictionary(Of Control, ToolTipIconType)
        ''' <summary>
        ''' CloseOnClick, IconSize, Rounded and ShowBeak are only stored; nothing here reads them.
        ''' In DevExpress they change how the tip is drawn (rounded corners, a beak pointing at the
        ''' control) and whether a click closes it.
        ''' </summary>
        Private m_CloseOnClick As DefaultBoolean = DefaultBoolean.Default
        Private m_IconSize As ToolTipIconSize = ToolTipIconSize.Small
        Private m_Rounded As Boolean
        Private m_ShowBeak As Boolean

        Public Sub New()
            AddHandler m_ToolTip.Popup, AddressOf OnPopup
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property AutoPopDelay() As Integer
            Get
                Return m_ToolTip.AutoPopDelay
            End Get
            Set(ByVal value As Integer)
                ' The WinForms tool tip keeps at most 32767 ms.
                m_ToolTip.AutoPopDelay = Math.Min(value, Short.MaxValue)
            End Set
        End Property

        Public Property CloseOnClick() As DefaultBoolean
            Get
                Return m_CloseOnClick
            End Get
            Set(ByVal value As DefaultBoolean)
                m_CloseOnClick = value
            End Set
        End Property

        Public Property IconSize() As ToolTipIconSize
            Get
                Return m_IconSize
            End Get
            Set(ByVal value As ToolTipIconSize)
                m_IconSize = value
            End Set
        End Property

        Public Property Rounded() As Boolean
            Get
                Return m_Rounded
            End Get
            Set(ByVal value As Boolean)
                m_Rounded = value
            End Set
        End Property

        Public Property ShowBeak() As Boolean
            Get
                Return m_ShowBeak
            End Get
            Set(ByVal value As Boolean)
                m_ShowBeak = value
            End Set
        End Property

        Public Sub SetToolTip(ByVal control As Control, ByVal value As String)
            If control Is Nothing Then Return
            m_ToolTip.SetToolTip(control, value)
        End Sub

        Public Sub SetToolTipIconType(ByVal control As Control, ByVal value As ToolTipIconType)
            If control Is Nothing Then Return
            m_IconTypes(control) = value
        End Sub

        Private Function GetToolTipIconType(ByVal control As Control) As ToolTipIconType
            Dim value As ToolTipIconType = ToolTipIconType.None
            If control IsNot Nothing Then m_IconTypes.TryGetValue(control, value)
            Return value
        End Function

        Private Sub OnPopup(ByVal sender As Object, ByVal e As PopupEventArgs)
            ' The WinForms tool tip offers only None, Info, Warning and Error icons. So Error and
            ' Hand both show Error, and Asterisk, Information and WindLogo all show Info, unlike
            ' DevExpress, which draws a separate icon for each type.
            Select Case GetToolTipIconType(e.AssociatedControl)
                Case ToolTipIconType.Error, ToolTipIconType.Hand
                    m_ToolTip.ToolTipIcon = ToolTipIcon.Error
                Case ToolTipIconType.None
                    m_ToolTip.ToolTipIcon = ToolTipIcon.None
                Case Else
                    m_ToolTip.ToolTipIcon = ToolTipIcon.Info
            End Select
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then m_ToolTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Which parts of a layout are saved or restored; FullLayout takes all of them.</summary>
    Public Class OptionsLayoutBase
        Private Shared ReadOnly s_FullLayout As New OptionsLayoutBase()

        Public Shared ReadOnly Property FullLayout() As OptionsLayoutBase
            Get
                Return s_FullLayout
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.Utils.Drawing
    ''' <summary>State of a painted element (the namespace is imported by the program).</summary>
    Public Enum ObjectState
        Normal = 0
        Hot = 1
        Pressed = 2
        Disabled = 4
        Selected = 8
    End Enum
End Namespace
