' Stand-in for the auto-update component's file objects (UpdFile, UpdFiles): one file of the manifest,
' compared with the file of that name under the program's folder (see AppUpdateServer.vb).

Imports MelviTix

''' <summary>
''' Each object is one file offered by the manifest, and its constructor decides whether the file of
''' that name under the program's folder needs replacing. A missing local file always does. When the
''' local FileVersion and the offered version both parse, the higher offered version decides;
''' otherwise the offered date must be later than the local last write time. The size comes from the
''' offered file, or from a HEAD request when the source is not a file URI.
''' </summary>
Public Class UpdateFile
    Implements UpdFile

    Private ReadOnly m_Name As String
    Private ReadOnly m_NewVersion As String
    Private ReadOnly m_NewDate As Date
    Private ReadOnly m_Path As String
    Private m_MyVersion As Object
    Private m_Date As Date
    Private m_NeedReplace As Boolean
    Private m_Size As Integer
    Friend ReadOnly Source As Uri

    ''' <summary>Compares the offered file with the local one and reads the offered file's size.</summary>
    Friend Sub New(ByVal name As String, ByVal newVersion As String, ByVal newDate As Date, ByVal source As Uri)
        m_Name = name
        m_NewVersion = newVersion
        m_NewDate = newDate
        Me.Source = source
        m_Path = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, LocalPath(name))
        If Not IO.File.Exists(m_Path) Then
            m_MyVersion = Nothing
            m_NeedReplace = True
        Else
            m_Date = IO.File.GetLastWriteTime(m_Path)
            Dim sMine As String = Nothing
            Try
                sMine = Diagnostics.FileVersionInfo.GetVersionInfo(m_Path).FileVersion
            Catch ex As Exception
            End Try
            m_MyVersion = If(sMine, "")
            Dim vMine As Version = Nothing, vNew As Version = Nothing
            If Version.TryParse(CStr(m_MyVersion), vMine) AndAlso Version.TryParse(newVersion, vNew) Then
                m_NeedReplace = vNew > vMine
            Else
                m_NeedReplace = newDate > m_Date
            End If
        End If
        If source.IsFile Then
            m_Size = CInt(New IO.FileInfo(source.LocalPath).Length)
        Else
            Dim req As Net.WebRequest = Net.WebRequest.Create(source)
            req.Method = "HEAD"
            Using resp As Net.WebResponse = req.GetResponse()
                m_Size = CInt(Math.Max(0, resp.ContentLength))
            End Using
        End If
    End Sub

    Public ReadOnly Property Name As String Implements UpdFile.Name
        Get
            Return m_Name
        End Get
    End Property

    Public ReadOnly Property Path As String Implements UpdFile.Path
        Get
            Return m_Path
        End Get
    End Property

    ''' <summary>The local file's last write time.</summary>
    Public ReadOnly Property [Date] As Date Implements UpdFile.Date
        Get
            Return m_Date
        End Get
    End Property

    ''' <summary>The local file's version; "" when it carries none, Nothing when there is no local file.</summary>
    Public ReadOnly Property MyVersion As Object Implements UpdFile.MyVersion
        Get
            Return m_MyVersion
        End Get
    End Property

    Public ReadOnly Property NewVersion As String Implements UpdFile.NewVersion
        Get
            Return m_NewVersion
        End Get
    End Property

    Public ReadOnly Property NeedReplace As Boolean Implements UpdFile.NeedReplace
        Get
            Return m_NeedReplace
        End Get
    End Property

    ''' <summary>Size of the offered file in bytes.</summary>
    Public ReadOnly Property Size As Integer Implements UpdFile.Size
        Get
            Return m_Size
        End Get
    End Property

    ''' <summary>Part Index (0 major to 3 revision) of the offered version.</summary>
    Public Function get_NewVersionInt(ByVal Index As Integer) As Integer Implements IUpdFile.get_NewVersionInt
        Dim v As Version = Nothing
        If Not Version.TryParse(m_NewVersion, v) Then Return 0
        Return {v.Major, v.Minor, v.Build, v.Revision}(Index)
    End Function

    Public Sub set_NewVersionInt(ByVal Index As Integer, ByVal pVal As Integer) Implements IUpdFile.set_NewVersionInt
        Throw New NotSupportedException("The offered version comes from the manifest.")
    End Sub

    Public Function get_Permission(ByVal Name As String) As PermissionsEnum Implements IUpdFile.get_Permission
        Throw New NotSupportedException("This update server keeps no permissions.")
    End Function

    Public Sub set_Permission(ByVal Name As String, ByVal pVal As PermissionsEnum) Implements IUpdFile.set_Permission
        Throw New NotSupportedException("This update server keeps no permissions.")
    End Sub

    Friend Shared Function LocalPath(ByVal sPath As String) As String
        If IO.Path.DirectorySeparatorChar = "/"c Then Return sPath.Replace("\"c, "/"c)
        Return sPath
    End Function
End Class

''' <summary>The files of the last check, by position (from 0) or by name.</summary>
Public Class UpdateFiles
    Implements UpdFiles

    Friend ReadOnly Items As New List(Of UpdateFile)

    Public ReadOnly Property Count As Integer Implements UpdFiles.Count
        Get
            Return Items.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal Index As Object) As UpdFile Implements UpdFiles.Item
        Get
            If TypeOf Index Is String Then Return Items.Find(Function(f) String.Equals(f.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
            Return Items(CInt(Index))
        End Get
    End Property

    Public Function Add(ByVal Name As String) As UpdFile Implements IUpdFiles.Add
        Throw New NotSupportedException("The files come from the manifest.")
    End Function

    Public Function GetEnumerator() As Collections.IEnumerator Implements IUpdFiles.GetEnumerator, Collections.IEnumerable.GetEnumerator
        Return Items.GetEnumerator()
    End Function
End Class
