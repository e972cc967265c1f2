' Shows log lines in an owner-drawn list box, each in its own colour, and copies every line to a
' text file through FileLogger. The colour of each item is kept in arrListbox1ItemColor at the
' same index as the item, and lstLog_DrawItem reads it from there when painting. Load creates the
' logger that every line setter writes to, so the form must be loaded before any line is added.
' The error and warning helpers build framed text blocks, and the email and print buttons both
' work from the log file.
Imports System.Data.SqlClient
Imports WinPumperPal.SendFileTo

Public Class frmLogViewer

    Dim Listbox1LineColor As Color
    ''' <summary>
    ''' Entry i is the colour of lstLog item i. Items must be added only through AddItemWithColor,
    ''' or the two lists fall out of step.
    ''' </summary>
    Dim arrListbox1ItemColor As New List(Of Color)
    Dim m_Line As String
    ''' <summary>
    ''' Holds the whole block last given to Lines or LinesRed, before it is split.
    ''' </summary>
    Dim m_Lines As String
    Dim m_Title As String
    Dim m_LogFileSpec As String
    Dim m_Log As Boolean = False
    Dim m_EmailAddress As String
    Dim m_EmailSubject As String

    Dim m_Logger As FileLogger

    ''' <summary>
    ''' Deleting any existing file means the log holds only this session's lines, with the title
    ''' written as the first line.
    ''' </summary>
    Private Sub frmLogViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lstLog.Items.Clear()
        ' A Title set before load has already updated the caption, so the default is applied only
        ' when none was given.
        If IsNothing(m_Title) Then
            m_Title = "Log File"
            Me.Text = m_Title
        End If

        If m_LogFileSpec = "" Then
            ' For example, the default title gives MyDocumentsPath() & "Log File.txt".
            m_LogFileSpec = MyDocumentsPath() & m_Title.Trim & ".txt"
        End If
        If Util.FileExists(m_LogFileSpec) Then
            Util.DeleteFile(m_LogFileSpec)
        End If
        m_Logger = New FileLogger(m_LogFileSpec)
        m_Logger.AddText(m_Title)
        Me.lstLog.Focus()
    End Sub

    ''' <summary>
    ''' The four single-line setters share m_Line, so each getter returns the last line set through
    ''' any of them. Selecting the new last item scrolls the list down to it.
    ''' </summary>
    Public Property Line() As String
        Get
            Return m_Line
        End Get
        Set(ByVal value As String)
            m_Line = value
            AddItemWithColor(m_Line, Color.Black)
            lstLog.SelectedIndex = lstLog.Items.Count - 1
            m_Logger.AddText(m_Line)
        End Set
    End Property

    Public Property LineRed() As String
        Get
            Return m_Line
        End Get
        Set(ByVal value As String)
            m_Line = value
            AddItemWithColor(m_Line, Color.Red)
            lstLog.SelectedIndex = lstLog.Items.Count - 1
            m_Logger.AddText(m_Line)
        End Set
    End Property

    Public Property LineGreen() As String
        Get
            Return m_Line
        End Get
        Set(ByVal value As String)
            m_Line = value
            AddItemWithColor(m_Line, Color.Green)
            lstLog.SelectedIndex = lstLog.Items.Count - 1
            m_Logger.AddText(m_Line)
        End Set
    End Property

    Public Property LineBlue() As String
        Get
            Return m_Line
        End Get
        Set(ByVal value As String)
            m_Line = value
            AddItemWithColor(m_Line, Color.Blue)
            lstLog.SelectedIndex = lstLog.Items.Count - 1
            m_Logger.AddText(m_Line)
        End Set
    End Property

    Public Property Title() As String
        Get
            Return m_Title
        End Get
        Set(ByVal value As String)
            m_Title = value
            Me.Text = m_Title
        End Set
    End Property


    ''' <summary>
    ''' Each CRLF-separated piece becomes its own black item and file line. A trailing CRLF adds a
    ''' final empty item: "a" &amp; vbCrLf &amp; "b" &amp; vbCrLf gives "a", "b" and "".
    ''' </summary>
    Public Property Lines() As String
        Get
            Return m_Lines
        End Get
        Set(ByVal value As String)
            m_Lines = value
            Dim arrLines() As String
            arrLines = Split(m_Lines, vbCrLf)
            For Each line As String In arrLines
                AddItemWithColor(line, Color.Black)
                lstLog.SelectedIndex = lstLog.Items.Count - 1
                m_Logger.AddText(line)
            Next
        End Set
    End Property

    Public Property LinesRed() As String
        Get
            Return m_Lines
        End Get
        Set(ByVal value As String)
            m_Lines = value
            Dim arrLines() As String
            arrLines = Split(m_Lines, vbCrLf)
            For Each line As String In arrLines
                AddItemWithColor(line, Color.Red)
                lstLog.SelectedIndex = lstLog.Items.Count - 1
                m_Logger.AddText(line)
            Next
        End Set
    End Property


    ''' <summary>
    ''' Only read on Load, so it must be set before the form is shown. An empty value falls back to
    ''' the title-based path in My Documents.
    ''' </summary>
    Public Property LogFileSpec() As String
        Get
            Return m_LogFileSpec
        End Get
        Set(ByVal value As String)
            m_LogFileSpec = value
        End Set
    End Property


    ''' <summary>
    ''' Frames the message between two rows of asterisks, with all three lines in red.
    ''' </summary>
    Public Sub ErrMsg(ByVal Msg As String)
        Me.LineRed = "********************"
        Me.LineRed = " Error    : " & Msg
        Me.LineRed = "********************"
    End Sub

    ''' <summary>
    ''' The formatted block goes through Lines, so exception reports appear in black, not red.
    ''' </summary>
    Public Sub ErrMsg(ByVal Title As String, ByVal ex As Exception)
        Me.Lines = FormatException(Title, ex)
    End Sub

    ''' <summary>
    ''' Same framing as ErrMsg, but with tildes and in green.
    ''' </summary>
    Public Sub WarnMsg(ByVal Msg As String)
        Me.LineGreen = "~~~~~~~~~~~~~~~~~~~~"
        Me.LineGreen = " Warning  : " & Msg
        Me.LineGreen = "~~~~~~~~~~~~~~~~~~~~"
    End Sub

    Public Sub ErrMsg(ByVal Title As String, ByVal sqlex As SqlClient.SqlException)
        Me.Lines = FormatSqlException(Title, sqlex)
    End Sub

    ''' <summary>
    ''' Splitting on the CR and LF characters separately leaves empty entries between them. Every
    ''' entry, kept or not, adds a CRLF, so Trim removes only the leading and trailing blank lines.
    ''' Only stack frames whose text contains "line" are kept. With an empty Title, the message
    ''' becomes the Error line; otherwise the Title is the Error line and the message follows under
    ''' Message.
    ''' </summary>
    Public Function FormatException(ByVal Title As String, ByVal ex As Exception) As String
        Dim line As String
        line = ""
        Dim stackline As String
        stackline = ""
        Dim arrStackTrace() As String
        arrStackTrace = ex.StackTrace.Split(vbCrLf.ToCharArray())
        For i As Integer = 0 To arrStackTrace.Length - 1
            stackline &= IIf(InStr(arrStackTrace(i), "line") > 0, arrStackTrace(i), "") & vbCrLf
        Next
        line = line & "********************" & vbCrLf
        If Title = String.Empty Then
            line = line & " Error    : " & ex.Message & vbCrLf & vbCrLf
        Else
            line = line & " Error    : " & Title & vbCrLf & vbCrLf
            line = line & " Message  : " & ex.Message & vbCrLf & vbCrLf
        End If
        If ex.Source.Length > 0 Then
            line = line & " Source   : " & ex.Source & vbCrLf & vbCrLf
        End If
        If Len(stackline) > 0 Then
            line = line & " Location:" & vbCrLf & stackline.Trim
        End If
        line = line & "********************" & vbCrLf
        Return line
    End Function

    ''' <summary>
    ''' Builds the same block as FormatException, with an extra ErrorCode entry and wider label
    ''' padding.
    ''' </summary>
    Public Function FormatSqlException(ByVal Title As String, ByVal sqlex As SqlClient.SqlException) As String
        Dim line As String
        line = ""
        Dim stackline As String
        stackline = ""
        Dim arrStackTrace() As String
        arrStackTrace = sqlex.StackTrace.Split(vbCrLf.ToCharArray())
        For i As Integer = 0 To arrStackTrace.Length - 1
            stackline &= IIf(InStr(arrStackTrace(i), "line") > 0, arrStackTrace(i), "") & vbCrLf
        Next
        line = line & "********************" & vbCrLf
        If Title = String.Empty Then
            line = line & " Error    : " & sqlex.Message & vbCrLf & vbCrLf
        Else
            line = line & " Error    : " & Title & vbCrLf & vbCrLf
            line = line & " Message  : " & sqlex.Message & vbCrLf & vbCrLf
        End If
        If sqlex.ErrorCode.ToString.Length > 0 Then
            line = line & " ErrorCode : " & sqlex.ErrorCode & vbCrLf & vbCrLf
        End If
        If sqlex.Source.Length > 0 Then
            line = line & " Source    : " & sqlex.Source & vbCrLf & vbCrLf
        End If
        If Len(stackline) > 0 Then
            line = line & " Location  : " & vbCrLf & stackline.Trim
        End If
        line = line & "********************" & vbCrLf
        Return line
    End Function

    ''' <summary>
    ''' Sends the log file as an attachment with EmailSubject as the subject. A recipient is added
    ''' only when EmailAddress is non-blank.
    ''' </summary>
    Private Sub btnEmailTechSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmail.Click
        Dim mailer As New MAPI
        mailer.AddAttachment(m_LogFileSpec)
        If m_EmailAddress IsNot Nothing AndAlso m_EmailAddress.Trim.Length > 0 Then
            mailer.AddRecipientTo(m_EmailAddress)
        End If
        mailer.SendMailPopup(m_EmailSubject, "see attachment")

    End Sub

    Public Property EmailAddress() As String
        Get
            Return m_EmailAddress
        End Get
        Set(ByVal value As String)
            m_EmailAddress = value
        End Set
    End Property

    Public Property EmailSubject() As String
        Get
            Return m_EmailSubject
        End Get
        Set(ByVal value As String)
            m_EmailSubject = value
        End Set
    End Property

    ''' <summary>
    ''' Prints the string returned by Util.GetFileContents for the log file, in 8 pt Courier New.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim FileContents As String = ""
        Dim msg As String = Util.GetFileContents(m_LogFileSpec, FileContents)
        Dim printer As New TextPrint(msg)
        printer.Font = New Font("Courier New", 8)
        printer.Print()
    End Sub

    ''' <summary>
    ''' Index is -1 when there is no item to paint, and then nothing is drawn. The font and brush
    ''' are created and disposed on each call. The brush takes its colour from the parallel list at
    ''' the same index.
    ''' </summary>
    Private Sub lstLog_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles lstLog.DrawItem
        If e.Index = -1 Then
        Else
            e.DrawBackground()
            e.DrawFocusRectangle()
            Using fnt As New Font(FontFamily.GenericMonospace, 8), br As New SolidBrush(arrListbox1ItemColor(e.Index))
                e.Graphics.DrawString(CStr(lstLog.Items(e.Index)), fnt, br, e.Bounds)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' The colour is stored before the item is added, so by the time the item exists in lstLog, its
    ''' colour entry at the same index already exists too.
    ''' </summary>
    Public Sub AddItemWithColor(ByVal Item2 As String, ByVal Color2 As Drawing.Color)
        arrListbox1ItemColor.Add(Color2)
        lstLog.Items.Add(Item2)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
