' Lets the user pick a route database (a .sdf file) from a folder, with the route now in use
' preselected. The caller sets DatabaseFolder and CurrentDatabase before showing the dialog. On
' load the folder's .sdf files fill the list, and the folder button refills it from another
' folder. OK joins the shown folder and the selected name, stores that path as LastRoute in the
' user settings, calls Util.Run with WinPumperPal.exe and "ChangeRoute", and exits the
' application.
Imports System.IO

Public Class dfrmChangeRoute

    Dim m_sSelectedDatabase As String
    Dim m_sDataFolder As String
    Dim currentDB As String


    Public ReadOnly Property SelectedDatabaseFile() As String
        Get
            Return m_sSelectedDatabase
        End Get
    End Property
    Public Property DatabaseFolder() As String
        Get
            Return m_sDataFolder
        End Get
        Set(ByVal value As String)
            m_sDataFolder = value
        End Set
    End Property

    Public Property CurrentDatabase() As String
        Get
            Return currentDB
        End Get
        Set(ByVal value As String)
            currentDB = value
        End Set
    End Property


    Private Sub dfrmChangeRoute_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Reset on every load, so SelectedDatabaseFile stays Nothing unless OK has built a path
        ' first.
        m_sSelectedDatabase = Nothing

        ' A missing or unset folder leaves the label and list as designed, and the user must
        ' choose a folder.
        If Directory.Exists(m_sDataFolder) Then
            lblFolder.Text = m_sDataFolder
            ListDatabaseFilesInFolder(m_sDataFolder)
        End If

    End Sub

    Private Sub ListDatabaseFilesInFolder(ByVal sDirectory As String)

        If sDirectory IsNot Nothing Then
            Dim oDirectory As New DirectoryInfo(sDirectory)
            Dim lstFiles As FileInfo() = oDirectory.GetFiles("*.sdf")

            Dim sCurrent As String = ""
            If Not String.IsNullOrEmpty(CurrentDatabase) Then
                ' FileInfo turns a relative CurrentDatabase into a full path, so it can be
                ' compared with each file's FullName.
                Dim fiCurrentRoute As FileInfo = New FileInfo(CurrentDatabase)
                sCurrent = fiCurrentRoute.FullName
            End If

            lstRoutes.Items.Clear()

            Dim i As Integer = 0

            For Each f As FileInfo In lstFiles
                lstRoutes.Items.Add(f.Name)

                ' The current route is preselected when its full path matches; a path that
                ' differs only in letter case is taken when no file matches exactly, as on a
                ' case-sensitive file system two such files are different routes.
                If f.FullName.Equals(sCurrent) OrElse (lstRoutes.SelectedItem Is Nothing AndAlso f.FullName.Equals(sCurrent, StringComparison.OrdinalIgnoreCase)) Then
                    lstRoutes.SelectedItem = f.Name
                End If
            Next
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' lblFolder.Text holds the folder in use, whether set on load or by the folder button;
        ' with no item selected, the name part is empty.
        m_sSelectedDatabase = Util.AddBackSlash(lblFolder.Text) & lstRoutes.SelectedItem

        ' When the joined path is not an existing file nothing else happens and the dialog stays
        ' open.
        If Util.FileExists(m_sSelectedDatabase) Then
            Dim sSelect As String = m_sSelectedDatabase
            modMain.UserIni.WriteString("Settings", "LastRoute", sSelect)
            Util.Run(modMain.sAppFolder & "WinPumperPal.exe", "ChangeRoute")
            Application.Exit()
        End If

    End Sub

    Private Sub btnChangeFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeFolder.Click

        If fbdDataFilesFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblFolder.Text = fbdDataFilesFolder.SelectedPath
            ListDatabaseFilesInFolder(lblFolder.Text)
        End If

    End Sub

    Private Sub dfrmChangeRoute_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focus goes to the list so the arrow keys move through the routes at once.
        lstRoutes.Focus()
    End Sub
End Class
