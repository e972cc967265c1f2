''' <summary>
''' The About box. Its texts may hold %title%, %description%, %version%, %copyright%, %year%,
''' %company%, %product% and %trademark%, which are filled from the program's assembly (its name,
''' version and file date where the assembly carries no such attribute). Links in AppMoreInfo open
''' in the browser or mail program; Details lists the parts loaded with their versions.
''' </summary>
Public Class dfrmAboutBox

    ''' <summary>
    ''' Raw texts as the caller set them, tokens included; Load replaces the tokens for display, and
    ''' m_sMoreInfo stays raw so the Details toggle can rebuild the info text later.
    ''' </summary>
    Private m_sTitle, m_sDescription, m_sVersion, m_sCopyright, m_sMoreInfo As String
    ''' <summary>
    ''' True while txtMoreInfo shows the list of loaded assemblies instead of the info text; it
    ''' starts False, so the first Details click shows the list.
    ''' </summary>
    Private m_bDetails As Boolean

    Public WriteOnly Property AppTitle() As String
        Set(ByVal value As String)
            m_sTitle = value
        End Set
    End Property

    Public WriteOnly Property AppDescription() As String
        Set(ByVal value As String)
            m_sDescription = value
        End Set
    End Property

    Public WriteOnly Property AppVersion() As String
        Set(ByVal value As String)
            m_sVersion = value
        End Set
    End Property

    Public WriteOnly Property AppCopyright() As String
        Set(ByVal value As String)
            m_sCopyright = value
        End Set
    End Property

    Public WriteOnly Property AppMoreInfo() As String
        Set(ByVal value As String)
            m_sMoreInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the text properties, this takes effect at once on the button and is not held for
    ''' Load.
    ''' </summary>
    Public WriteOnly Property AppDetailsButton() As Boolean
        Set(ByVal value As Boolean)
            btnDetails.Visible = value
        End Set
    End Property

    Private Sub dfrmAboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption comes from the %title% token (the title attribute, or else the assembly
        ' name), not from AppTitle.
        Me.Text = "About " & prvReplaceTokens("%title%")
        lblTitle.Text = prvReplaceTokens(m_sTitle)
        lblDescription.Text = prvReplaceTokens(m_sDescription)
        lblVersion.Text = prvReplaceTokens(m_sVersion)
        lblCopyright.Text = prvReplaceTokens(m_sCopyright)
        txtMoreInfo.Text = prvReplaceTokens(m_sMoreInfo)
    End Sub

    Private Function prvReplaceTokens(ByVal sText As String) As String
        ' A text property that was never set stays Nothing and shows as an empty label.
        If sText Is Nothing Then Return ""
        Dim asm As Reflection.Assembly = Reflection.Assembly.GetEntryAssembly()
        ' GetEntryAssembly gives Nothing when there is no managed entry point, so the assembly
        ' running this code is used instead.
        If asm Is Nothing Then asm = Reflection.Assembly.GetExecutingAssembly()
        Dim an As Reflection.AssemblyName = asm.GetName()
        Dim dtmBuilt As Date = IO.File.GetLastWriteTime(asm.Location)
        ' String.Replace is case-sensitive and replaces every occurrence, so "%Title%" is left as
        ' typed.
        sText = sText.Replace("%title%", prvAttribute(Of Reflection.AssemblyTitleAttribute)(asm, Function(a) a.Title, an.Name))
        sText = sText.Replace("%description%", prvAttribute(Of Reflection.AssemblyDescriptionAttribute)(asm, Function(a) a.Description, ""))
        sText = sText.Replace("%version%", an.Version.ToString)
        sText = sText.Replace("%copyright%", prvAttribute(Of Reflection.AssemblyCopyrightAttribute)(asm, Function(a) a.Copyright, ""))
        sText = sText.Replace("%year%", dtmBuilt.Year.ToString)
        sText = sText.Replace("%company%", prvAttribute(Of Reflection.AssemblyCompanyAttribute)(asm, Function(a) a.Company, ""))
        sText = sText.Replace("%product%", prvAttribute(Of Reflection.AssemblyProductAttribute)(asm, Function(a) a.Product, an.Name))
        sText = sText.Replace("%trademark%", prvAttribute(Of Reflection.AssemblyTrademarkAttribute)(asm, Function(a) a.Trademark, ""))
        Return sText
    End Function

    ' The attribute's text, or sDefault when the assembly has no such attribute.
    Private Function prvAttribute(Of T As Attribute)(ByVal asm As Reflection.Assembly, ByVal fnValue As Func(Of T, String), ByVal sDefault As String) As String
        ' False means attributes of inherited types are not searched; only the first match found
        ' is read.
        Dim aAttributes() As Object = asm.GetCustomAttributes(GetType(T), False)
        If aAttributes.Length = 0 Then Return sDefault
        Return fnValue(CType(aAttributes(0), T))
    End Function

    Private Sub txtMoreInfo_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles txtMoreInfo.LinkClicked
        Util.Run(e.LinkText)
    End Sub

    Private Sub btnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetails.Click
        ' The list is rebuilt on each click, so assemblies loaded since the last click appear too.
        m_bDetails = Not m_bDetails
        If m_bDetails Then
            Dim sb As New System.Text.StringBuilder
            For Each asm As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                sb.AppendLine(asm.GetName().Name & "  " & asm.GetName().Version.ToString)
            Next
            txtMoreInfo.Text = sb.ToString
            btnDetails.Text = "&Info"
        Else
            ' The tokens are replaced again from the raw text, since the earlier result was
            ' overwritten.
            txtMoreInfo.Text = prvReplaceTokens(m_sMoreInfo)
            btnDetails.Text = "&Details"
        End If
    End Sub

End Class
