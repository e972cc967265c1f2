Imports System.Data.SqlServerCe
Imports System.Reflection
Imports System.Windows.Forms
Imports MivaRel.SqlCEDatabaseCreatorPkg.MivaRel.SqlCEDatabaseCreator

' The main window's lease selector, loaded by the window's own code from a route database made
' from the program's schema script: two leases (one inactive) and a well on each.
Public Class LeaseSelectorTests
    Implements IDisposable

    ''' <summary>
    ''' The route database is a temporary .sdf for each test instance. The constructor creates it
    ''' from the schema script, and Dispose deletes it.
    ''' </summary>
    Private ReadOnly m_sFileSpec As String = Path.Combine(Path.GetTempPath(), "Leases_" & Guid.NewGuid().ToString("N") & ".sdf")
    Private ReadOnly m_frm As Global.WinPumperPal.WinPumperPal

    Public Sub New()
        Dim creator As New SqlCEDatabaseCreator()
        ' Statements in the schema script are split on "GO" lines. When Create returns False, its
        ' errors log becomes the exception message, so a broken script fails at setup rather than
        ' in the asserts.
        creator.CommandSeparator = "GO" & vbCrLf
        If Not creator.Create(m_sFileSpec, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Templates", "WinPumperPal.sql")) Then
            Throw New Exception(creator.ErrorsLog)
        End If
        ' Two leases sort 1 and 2, and the second has status INA. There is one well under each
        ' lease, linked to its lease's property number through CentralLease.
        prvLease("1001", "Alpha Lease", 1, True, False, "PR", Nothing)
        prvLease("1002", "Bravo Lease", 2, True, False, "INA", Nothing)
        prvLease("2001", "Alpha Well #1", 3, False, True, "PR", "1001")
        prvLease("2002", "Bravo Well #1", 4, False, True, "PR", "1002")

        ' The window reads the module's bDB flag and connection string, so both must be set before
        ' it is constructed and loaded.
        Global.WinPumperPal.modMain.bDB = True
        Global.WinPumperPal.modMain.sConnString = "Data Source=" & m_sFileSpec
        m_frm = New Global.WinPumperPal.WinPumperPal
        ' The window's private load and enable routines are called by reflection, so it is filled
        ' without being shown.
        prvInvoke("prvLoadAll")
        prvInvoke("prvBtnLeasesOrWellsEnable")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_frm.Dispose()
        Try
            File.Delete(m_sFileSpec)
        Catch ex As IOException
        End Try
    End Sub

    <Fact>
    Public Sub Selector_ListsActiveLeases_TheLeasesWells_AndBack()
        Assert.Equal({"Alpha Lease"}, prvListed())
        ' Bravo Lease, with status INA, is left out of the selector's list.
        Assert.True(CType(prvMember("btnLeasesOrWells"), Button).Enabled)

        ' Choosing lease 1001 and clicking the toggle switches the list to that lease's wells and
        ' the button's caption to "Leases". A second click brings back the leases, with 1001 still
        ' current.
        CType(prvMember("cboLeaseSummary"), DevExpress.XtraEditors.LookUpEdit).EditValue = "1001"
        prvInvoke("btnLeasesOrWells_Click", Nothing, EventArgs.Empty)
        Assert.Equal({"Alpha Well #1"}, prvListed())
        Assert.Equal("Leases", CType(prvMember("btnLeasesOrWells"), Button).Text)

        prvInvoke("btnLeasesOrWells_Click", Nothing, EventArgs.Empty)
        Assert.Equal({"Alpha Lease"}, prvListed())
        Assert.Equal("1001", CType(prvMember("m_bsLeaseSummary"), BindingSource).Current("PropertyNumber"))

        ' All Wells lists the active wells of every lease, the inactive lease's well too.
        prvInvoke("btnAllWells_Click", Nothing, EventArgs.Empty)
        Assert.Equal({"Alpha Well #1", "Bravo Well #1"}, prvListed())
    End Sub

    Private Function prvListed() As String()
        ' The selector's binding source holds DataRowViews, and the asserts compare their
        ' LeaseName values in list order.
        Return CType(prvMember("m_bsLeaseSummary"), BindingSource).List.Cast(Of DataRowView)().Select(Function(drv) CStr(drv("LeaseName"))).ToArray()
    End Function

    Private Sub prvLease(ByVal sPropertyNumber As String, ByVal sName As String, ByVal iSortOrder As Integer, ByVal bLease As Boolean,
                         ByVal bWell As Boolean, ByVal sStatus As String, ByVal sCentralLease As String)
        Using conn As New SqlCeConnection("Data Source=" & m_sFileSpec)
            conn.Open()
            Dim cmd As New SqlCeCommand()
            cmd.Connection = conn
            cmd.CommandText = "INSERT INTO Lease (PropertyNumber, LeaseName, SortOrder, IsLease, IsWell, Status, CentralLease) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)"
            ' Each parameter is named from the count already added, which gives @p0 to @p6 in
            ' column order. A Nothing central lease is sent as DBNull.
            For Each v As Object In New Object() {sPropertyNumber, sName, iSortOrder, bLease, bWell, sStatus, If(sCentralLease, CObj(DBNull.Value))}
                cmd.Parameters.Add(New SqlCeParameter("@p" & cmd.Parameters.Count, v))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function prvMember(ByVal sName As String) As Object
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        ' A designer control can be a property (VB makes WithEvents members properties) or a plain
        ' field, so a property is tried first. An unknown name then fails on the null field.
        Dim p As PropertyInfo = m_frm.GetType().GetProperty(sName, flags)
        If p IsNot Nothing Then Return p.GetValue(m_frm, Nothing)
        Return m_frm.GetType().GetField(sName, flags).GetValue(m_frm)
    End Function

    Private Sub prvInvoke(ByVal sMethod As String, ByVal ParamArray aArgs() As Object)
        ' The method is matched by name and argument count, so overloads with another count are
        ' passed over. If none matches, First throws.
        Dim mi As MethodInfo = m_frm.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic) _
            .First(Function(m) m.Name = sMethod AndAlso m.GetParameters().Length = aArgs.Length)
        ' The window's private handlers are called directly, so the tests drive its clicks without
        ' a visible window.
        mi.Invoke(m_frm, aArgs)
    End Sub
End Class
