Imports System.Reflection
Imports System.Windows.Forms

' The strap editor (dfrmTankTable), opened by a tank's Strap button on the Equipment tab of a copy of
' the demo route, and the daily tank stock worked out with the strap it saved.
Public Class TankStrapTests

    <Fact>
    Public Sub Strap_EnteredAndSaved_TurnsTheDaysGaugeIntoBarrels()
        Using p As New RouteRun()
            Dim sRoute As String = p.UserFolder & "Data\DEMO_0001.sdf"
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Templates", "DEMO_0001.sdf"), sRoute)
            p.Start(sRoute, #8/5/2009#)
            p.SelectTab("m_tbMain", 2)
            p.SelectTab("m_tbEquipment", 2)

            ' Tank 1 of lease 42-001: 0.5 bbl a quarter inch up to 10 ft, 0.25 above.
            p.Answer(Of dfrmTankTable)(Sub(d)
                                           Dim dt As DataTable = CType(RouteRun.Member(d, "dtTankTable"), DataTable)
                                           dt.Rows(0)("QtrIncr") = 480 : dt.Rows(0)("BblPerIncr") = 0.5
                                           dt.Rows(1)("QtrIncr") = 960 : dt.Rows(1)("BblPerIncr") = 0.25
                                           RouteRun.PerformClick(d, "btnOK")
                                       End Sub)
            p.Do(Sub(w)
                     Dim grd As DataGridView = CType(RouteRun.Member(w, "grdEquipTanks"), DataGridView)
                     CType(grd.Rows(0).DataBoundItem, DataRowView)("CalcMethod") = "STRAPPING"
                     GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic) _
                         .Invoke(grd, {New DataGridViewCellEventArgs(grd.Columns("TankStrap").Index, 0)})
                 End Sub)
            p.Click("btnSaveTanks")
            Assert.Equal("2|480|0.5|960|0.25|", p.Scalar(sRoute, "SELECT TankStrap FROM EquipmentTank WHERE PropertyNumber = @p1 AND TankNo = 1", "42-001").ToString())

            ' The day's gauge, 9 ft 11 3/4 in over 6 in of water, is 239.5 bbl in all, 12 of them water.
            p.Do(Sub(w) CType(w, Global.WinPumperPal.WinPumperPal).prvCalcAndValidate("", True, "42-001", #8/5/2009#))
            Assert.Equal(227.5, CDbl(p.Scalar(sRoute, "SELECT OilStock FROM Daily WHERE PropertyNumber = @p1 AND [Date] = @p2", "42-001", #8/5/2009#)), 2)
        End Using
    End Sub

    ' A file of cumulative barrels from the tank's floor (0 ft, 0 bbl) loaded into tank 1's strap, as
    ' Load CSV loads the file chosen: 60 bbl at 1 ft and 150 at 2 ft.
    <Fact>
    Public Sub Strap_LoadedFromBarrelsFromTheFloor_SavesTheTanksVolume()
        Using p As New RouteRun()
            Dim sRoute As String = p.UserFolder & "Data\DEMO_0001.sdf"
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Templates", "DEMO_0001.sdf"), sRoute)
            Dim sCsv As String = p.UserFolder & "Tank-Floor.csv"
            File.WriteAllText(sCsv, "Ft,In,Bbl" & vbCrLf & "0,0,0" & vbCrLf & "1,0,60" & vbCrLf & "2,0,150" & vbCrLf)
            p.Start(sRoute, #8/5/2009#)
            p.SelectTab("m_tbMain", 2)
            p.SelectTab("m_tbEquipment", 2)

            p.Answer(Of dfrmTankTable)(Sub(d)
                                           d.GetType().GetMethod("ImportTankTableCSV", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(d, {sCsv})
                                           RouteRun.PerformClick(d, "btnOK")
                                       End Sub)
            p.Do(Sub(w)
                     Dim grd As DataGridView = CType(RouteRun.Member(w, "grdEquipTanks"), DataGridView)
                     CType(grd.Rows(0).DataBoundItem, DataRowView)("CalcMethod") = "STRAPPING"
                     GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic) _
                         .Invoke(grd, {New DataGridViewCellEventArgs(grd.Columns("TankStrap").Index, 0)})
                 End Sub)
            p.Click("btnSaveTanks")

            Dim dr As DataRow = p.Table(sRoute, "SELECT TankStrap, CalcVolume FROM EquipmentTank WHERE PropertyNumber = @p1 AND TankNo = 1", "42-001").Rows(0)
            Assert.Equal("3|0|0|48|1.25|96|1.875|", dr("TankStrap").ToString())
            Assert.Equal(150.0, CDbl(dr("CalcVolume")), 2)
        End Using
    End Sub

End Class
