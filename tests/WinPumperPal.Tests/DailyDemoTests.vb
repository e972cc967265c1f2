Imports System.Data.SqlServerCe
Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.XtraTab
Imports WinPumperPal_DataAccessPkg

' Daily pages on a copy of the demo route (lease 42-001, Smith Ranch #1, days 8/1 to 8/5/2009) with the
' Welltest and Water Hauls pages ticked in its Data Collected, worked through the window's buttons and
' keys; its dialogs are answered as a user would.
Public Class DailyDemoTests
    Implements IDisposable

    Private Const BindingAll As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic
    Private Const LEASE As String = "42-001"

    Private ReadOnly m_sFolder As String = Path.Combine(Path.GetTempPath(), "demo-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly m_sConnString As String
    Private ReadOnly m_frm As Global.WinPumperPal.WinPumperPal

    Public Sub New()
        Directory.CreateDirectory(m_sFolder)
        Dim sRoute As String = Path.Combine(m_sFolder, "DEMO_0001.sdf")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Templates", "DEMO_0001.sdf"), sRoute)
        m_sConnString = "Data Source=" & sRoute
        prvExecute("UPDATE EquipmentDataCollected SET EquipDatWellTest = @p0, EquipDatWaterHauls = @p0 WHERE PropertyNumber = @p1", True, LEASE)

        Global.WinPumperPal.modMain.sAppFolder = AppDomain.CurrentDomain.BaseDirectory
        Global.WinPumperPal.modMain.sLastRoute = sRoute
        Global.WinPumperPal.modMain.sDataFileSpec = sRoute
        Global.WinPumperPal.modMain.sConnString = m_sConnString
        Global.WinPumperPal.modMain.bDB = True
        Global.WinPumperPal.modMain.dtmNow = #8/5/2009#
        Global.WinPumperPal.modMain.AppIni = New Global.WinPumperPal.IniFile(Path.Combine(m_sFolder, "PumperPal.ini"))
        Global.WinPumperPal.modMain.UserIni = New Global.WinPumperPal.IniFile(Path.Combine(m_sFolder, "PumperPalUser.ini"))
        m_frm = New Global.WinPumperPal.WinPumperPal()
        m_frm.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_frm.Dispose()
        Try
            Directory.Delete(m_sFolder, True)
        Catch ex As IOException
        End Try
    End Sub

    ' Moving through the days with Previous and Next (lease 42-001 has an electronic gas meter), with the gas
    ' meter tab showing: each day is worked on with its own values, the rate the editors show included.
    <Fact>
    Public Sub PreviousAndNext_KeepEachDaysGas()
        Dim bs As BindingSource = prvMember(Of BindingSource)("m_bsDailySummary")
        Assert.Equal(#8/5/2009#, bs.Current("Date"))
        prvClick("btnPrevious")
        prvClick("btnPrevious")
        Assert.Equal(#8/3/2009#, bs.Current("Date"))
        Assert.Equal(33.0, CDbl(bs.Current("GasProduction")))
        Assert.Equal("33", prvMember(Of Control)("m_txtDailyGasMeterMcfdFlow").Text)
        prvClick("btnNext")

        Dim lGas As List(Of String) = bs.List.Cast(Of DataRowView)().Where(Function(drv) Not IsDBNull(drv("GasProduction"))) _
            .OrderBy(Function(drv) CDate(drv("Date"))).Select(Function(drv) CDate(drv("Date")).ToString("M/d") & " " & CDbl(drv("GasProduction")).ToString()).ToList()
        Assert.Equal(New String() {"8/1 34", "8/2 36", "8/3 33", "8/4 35", "8/5 37"}, lGas)
    End Sub

    ' Add asks for the test's date (the day has no test yet); the test is saved with the 24 hours that Add
    ' sets and read back from the route, a second test on an earlier day is added while the first one's
    ' rates show and saved beside it, and the test shown is deleted after the question.
    <Fact>
    Public Sub WellTest_AddedSavedReadBackAndDeleted()
        prvOpenPage("tpDailyWelltest")
        Dim ta As New DSWinPumperPalTableAdapters.DailyWellTestTableAdapter
        ta.Connection.ConnectionString = m_sConnString
        Dim dt As New DSWinPumperPal.DailyWellTestDataTable
        Dim dtmTest As Date = #8/3/2009#
        Using New DialogDriver(Sub(f)
                                   If TypeOf f Is Global.WinPumperPal.dfrmGetDate Then CType(f, Global.WinPumperPal.dfrmGetDate).Date = dtmTest
                                   f.DialogResult = If(TypeOf f Is Global.WinPumperPal.dfrmGetDate, DialogResult.OK, DialogResult.Yes)
                               End Sub)
            For Each dtmTest In {#8/3/2009#, #8/2/2009#}
                prvClick("btnAddWelltest")
                ' Typed into Bo (where Add puts the focus) and Bw; leaving a box shows the test's rates in the
                ' labels bound to it.
                For Each a() As String In {New String() {"txtBo", CStr(dtmTest.Day)}, New String() {"txtBw", "30"}, New String() {"txtHours", "24"}}
                    m_frm.ActiveControl = prvMember(Of Control)(a(0))
                    prvMember(Of Control)(a(0)).Text = a(1)
                Next
                prvClick("btnSaveWelltest")
            Next

            ta.FillByWelltest(dt, #8/3/2009#, LEASE)
            Assert.Equal(1, dt.Count)
            Assert.Equal(3.0F, dt(0).SimpleTestBo)
            Assert.Equal(30.0F, dt(0).SimpleTestBw)
            Assert.Equal(24.0F, dt(0).TimedTestHrs)
            Assert.Equal(3.0F, dt(0).Bopd)
            dt.Clear()
            ta.FillByWelltest(dt, #8/2/2009#, LEASE)
            Assert.Equal(2.0F, dt(0).SimpleTestBo)

            dtmTest = CDate(CType(prvMember(Of BindingSource)("m_bsDailyWellTest").Current, DataRowView)("Date"))
            prvClick("btnDeleteWelltest")
        End Using
        dt.Clear()
        ta.FillByWelltest(dt, dtmTest, LEASE)
        Assert.Equal(0, dt.Count)
    End Sub

    ' Delete in the water ticket type box clears a TKI haul's type, in the box and in its row.
    <Fact>
    Public Sub WaterTicketType_DeleteKey_ClearsTheHaulsType()
        prvExecute("INSERT INTO DailyTicket (PropertyNumber, [Date], TankNumber, TicketNumber, DispositionCode, TicketType, TicketDate, Bbls) " &
                   "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p1, @p6)", LEASE, #8/3/2009#, 1, "W1", "WTRHAUL", "TKI", 20.0)
        prvOpenPage("tpDailyWaterHauls")
        Dim cbo As ComboBox = prvMember(Of ComboBox)("cboWaterTicketType")
        Assert.Equal("TKI", cbo.SelectedValue)

        m_frm.ActiveControl = cbo
        GetType(Control).GetMethod("OnKeyDown", BindingAll).Invoke(cbo, New Object() {New KeyEventArgs(Keys.Delete)})
        ' Leaving the box for the ticket number writes its value into the haul.
        m_frm.ActiveControl = prvMember(Of Control)("txtTicketNoWaterHaul")

        Assert.Equal(-1, cbo.SelectedIndex)
        Assert.Equal("", cbo.Text)
        Assert.True(IsDBNull(CType(prvMember(Of BindingSource)("m_bsDailyWaterHauls").Current, DataRowView)("TicketType")))
    End Sub

    ' The window on 8/3/2009 (two days back from the demo's last), showing one of its Daily pages.
    Private Sub prvOpenPage(ByVal sPage As String)
        prvClick("btnPrevious")
        prvClick("btnPrevious")
        prvMember(Of XtraTabControl)("m_tbDaily").SelectedTabPage = prvMember(Of XtraTabPage)(sPage)
        Application.DoEvents()
    End Sub

    Private Function prvMember(Of T)(ByVal sName As String) As T
        Dim p As PropertyInfo = GetType(Global.WinPumperPal.WinPumperPal).GetProperty(sName, BindingAll)
        If p IsNot Nothing Then Return CType(p.GetValue(m_frm), T)
        Return CType(GetType(Global.WinPumperPal.WinPumperPal).GetField(sName, BindingAll).GetValue(m_frm), T)
    End Function

    Private Sub prvClick(ByVal sButton As String)
        prvMember(Of Button)(sButton).PerformClick()
        Application.DoEvents()
    End Sub

    Private Sub prvExecute(ByVal sSql As String, ByVal ParamArray aValues() As Object)
        Using conn As New SqlCeConnection(m_sConnString)
            conn.Open()
            Dim cmd As New SqlCeCommand()
            cmd.Connection = conn
            cmd.CommandText = sSql
            For i As Integer = 0 To aValues.Length - 1
                cmd.Parameters.Add(New SqlCeParameter("@p" & i, aValues(i)))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
