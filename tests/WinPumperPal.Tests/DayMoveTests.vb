Imports System.Reflection
Imports System.Windows.Forms

' Moving through the days with Previous and Next on the demo route (lease 42-001, electronic gas
' meter, days 8/1 to 8/5/2009), with the gas meter tab showing: each day is worked on with its own
' values, the rate the editors show included.
Public Class DayMoveTests
    Implements IDisposable

    Private Const BindingAll As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    Private ReadOnly m_sFolder As String = Path.Combine(Path.GetTempPath(), "days-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly m_frm As Global.WinPumperPal.WinPumperPal

    Public Sub New()
        Directory.CreateDirectory(m_sFolder)
        Dim sRoute As String = Path.Combine(m_sFolder, "DEMO_0001.sdf")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Templates", "DEMO_0001.sdf"), sRoute)
        Global.WinPumperPal.modMain.sAppFolder = AppDomain.CurrentDomain.BaseDirectory
        Global.WinPumperPal.modMain.sLastRoute = sRoute
        Global.WinPumperPal.modMain.sDataFileSpec = sRoute
        Global.WinPumperPal.modMain.sConnString = "Data Source=" & sRoute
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

    Private Function prvMember(Of T)(ByVal sName As String) As T
        Dim p As PropertyInfo = GetType(Global.WinPumperPal.WinPumperPal).GetProperty(sName, BindingAll)
        If p IsNot Nothing Then Return CType(p.GetValue(m_frm), T)
        Return CType(GetType(Global.WinPumperPal.WinPumperPal).GetField(sName, BindingAll).GetValue(m_frm), T)
    End Function

    Private Sub prvClick(ByVal sButton As String)
        prvMember(Of Button)(sButton).PerformClick()
        Application.DoEvents()
    End Sub

End Class
