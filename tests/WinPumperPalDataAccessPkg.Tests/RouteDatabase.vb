Imports MivaRel.SqlCEDatabaseCreatorPkg.MivaRel.SqlCEDatabaseCreator

''' <summary>
''' A route database made the way Create Route makes it: part 001 runs the program's schema script
''' (Templates\WinPumperPal.sql) into a new file in the temp folder, which Dispose deletes.
''' </summary>
Public Class RouteDatabase
    Implements IDisposable

    Public ReadOnly FileSpec As String
    Public ReadOnly ConnectionString As String

    Public Sub New()
        FileSpec = Path.Combine(Path.GetTempPath(), "Route_" & Guid.NewGuid().ToString("N") & ".sdf")
        ConnectionString = "Data Source=" & FileSpec
        Dim creator As New SqlCEDatabaseCreator()
        creator.CommandSeparator = "GO" & vbCrLf
        If Not creator.Create(FileSpec, prvScriptFileSpec()) Then Throw New Exception(creator.ErrorsLog)
    End Sub

    Private Shared Function prvScriptFileSpec() As String
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(dir.FullName, "BackEnd.sln"))
            dir = dir.Parent
        Loop
        Return Path.Combine(dir.FullName, "003_WinPumperPal", "src", "Templates", "WinPumperPal.sql")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If File.Exists(FileSpec) Then File.Delete(FileSpec)
    End Sub

End Class
