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

End Class
