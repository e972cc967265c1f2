' Stands in for DevExpress.LookAndFeel, DevExpress.UserSkins and DevExpress.Skins (DevExpress WinForms):
' look-and-feel settings that only record what they are given; WinForms paints the controls.

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        Style3D
        Office2003
    End Enum

    ''' <summary>The look-and-feel settings of one control (recorded, not painted).</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class UserLookAndFeel
        Private m_Style As LookAndFeelStyle = LookAndFeelStyle.Flat
        Private m_UseDefaultLookAndFeel As Boolean = True
        Private m_SkinName As String = ""

        Public Property Style() As LookAndFeelStyle
            Get
                Return m_Style
            End Get
            Set(ByVal value As LookAndFeelStyle)
                m_Style = value
            End Set
        End Property

        Public Property UseDefaultLookAndFeel() As Boolean
            Get
                Return m_UseDefaultLookAndFeel
            End Get
            Set(ByVal value As Boolean)
                m_UseDefaultLookAndFeel = value
            End Set
        End Property

        Public Property SkinName() As String
            Get
                Return m_SkinName
            End Get
            Set(ByVal value As String)
                m_SkinName = If(value, "")
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.UserSkins

    ''' <summary>The bonus skin library; registering it has nothing to do here.</summary>
    Public NotInheritable Class BonusSkins
        Private Sub New()
        End Sub

        Public Shared Sub Register()
        End Sub
    End Class

End Namespace

Namespace DevExpress.Skins
    ''' <summary>Skin registration (the namespace is imported by the program; no member is used).</summary>
    Public NotInheritable Class SkinManager
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevExpress.Data

    Public Enum SummaryItemType
        Sum
    End Enum

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

End Namespace
