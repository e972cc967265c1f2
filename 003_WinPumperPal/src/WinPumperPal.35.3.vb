Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

#Region "LoadDSTables (equipment and daily other)"
    ' As the loaders of WinPumperPal.7.vb: the caller's clause goes to FillByWhere as given.

    Public Sub prvLoadEquipmentDataCollectedWhere(ByRef dt As DSWinPumperPal.EquipmentDataCollectedDataTable, ByVal sWhereClause As String)
        ' A new table adapter is made on each call and pointed at sConnString before it reads.
        Dim ta As New DSWinPumperPalTableAdapters.EquipmentDataCollectedTableAdapter

        ta.Connection.ConnectionString = sConnString

        ' Rows are read into the table the caller passed in.
        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadEquipmentGasMeterWhere(ByRef dt As DSWinPumperPal.EquipmentGasMeterDataTable, ByVal sWhereClause As String)
        ' Each loader below follows the same steps for its own table: a new adapter, the
        ' connection string, then FillByWhere.
        Dim ta As New DSWinPumperPalTableAdapters.EquipmentGasMeterTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadEquipmentTankWhere(ByRef dt As DSWinPumperPal.EquipmentTankDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.EquipmentTankTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadEquipmentOtherWhere(ByRef dt As DSWinPumperPal.EquipmentOtherDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.EquipmentOtherTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadEquipmentCompressorWhere(ByRef dt As DSWinPumperPal.EquipmentCompressorDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.EquipmentCompressorTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadEquipmentPlungerWhere(ByRef dt As DSWinPumperPal.EquipmentPlungerDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.EquipmentPlungerTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadEquipmentPumpingUnitWhere(ByRef dt As DSWinPumperPal.EquipmentPumpingUnitDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.EquipmentPumpingUnitTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadEquipmentSubPumpWhere(ByRef dt As DSWinPumperPal.EquipmentSubPumpDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.EquipmentSubPumpTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadEquipmentWellWhere(ByRef dt As DSWinPumperPal.EquipmentWellDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.EquipmentWellTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadDailyOtherDailyWhere(ByRef dt As DSWinPumperPal.DailyOtherDailyDataTable, ByVal sWhereClause As String)
        ' The two daily other tables are read the same way as the equipment tables.
        Dim ta As New DSWinPumperPalTableAdapters.DailyOtherDailyTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

    Public Sub prvLoadDailyOtherMonthlyWhere(ByRef dt As DSWinPumperPal.DailyOtherMonthlyDataTable, ByVal sWhereClause As String)
        Dim ta As New DSWinPumperPalTableAdapters.DailyOtherMonthlyTableAdapter

        ta.Connection.ConnectionString = sConnString

        ta.FillByWhere(dt, sWhereClause)
    End Sub

#End Region

#Region "Equipment for reports"

    ''' <summary>
    ''' The equipment of a lease in effect on dtmDate: its data collected record dated on or before
    ''' it (its date comes back in dtmEquipDate), and the gas meter and tanks of that date. All
    ''' come back as Nothing when the lease has no equipment by then.
    ''' </summary>
    Private Sub prvGetEquipment(ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByRef dtmEquipDate As Date, _
                                ByRef drEDC As DSWinPumperPal.EquipmentDataCollectedRow, _
                                ByRef drEGM As DSWinPumperPal.EquipmentGasMeterRow, _
                                ByRef dtTank As DSWinPumperPal.EquipmentTankDataTable)
        ' The data collected record in effect on dtmDate is fetched first; it decides which date
        ' the other records are read for.
        drEDC = prvGetEquipmentDataCollectedRowByLease(sPropertyNumber, dtmDate)
        ' With no data collected record, the gas meter and tanks are not looked up at all.
        ' dtmEquipDate is then not set and keeps the caller's value.
        If drEDC Is Nothing Then
            drEGM = Nothing
            dtTank = Nothing
        Else
            ' Example: with records on 1 Mar and 1 Jun and dtmDate on 15 Jul, the 1 Jun record is
            ' found. The gas meter and tanks are then read for 1 Jun, not for 15 Jul.
            dtmEquipDate = drEDC._Date
            drEGM = prvGetEquipmentGasMeterByLease(sPropertyNumber, dtmEquipDate)
            dtTank = prvGetEquipmentTankByLease(sPropertyNumber, dtmEquipDate)
        End If
    End Sub

    ''' <summary>
    ''' Puts a lease's tanks (how many have a type, each one's description and purchaser number)
    ''' and its gas meter (type, tube and plate size) on its row of dtLease, for the gauge sheet.
    ''' </summary>
    Private Sub prvAddTankAndGasMeterInfoToLease(ByVal dtLease As DSWinPumperPal.LeaseDataTable, ByVal sPropertyNumber As String, _
                                                 ByVal drEGM As DSWinPumperPal.EquipmentGasMeterRow, _
                                                 ByVal dtTank As DSWinPumperPal.EquipmentTankDataTable)
        ' The lease's row is looked up by property number; with no such row nothing is written.
        Dim drLease As DSWinPumperPal.LeaseRow = dtLease.FindByPropertyNumber(sPropertyNumber)
        Dim iNoTanks As Integer = 0
        Dim iTankNo As Integer

        If drLease Is Nothing Then Exit Sub

        ' With no tank table, NoTanks still becomes 0 and the tank columns keep their earlier
        ' values.
        If dtTank IsNot Nothing Then
            For Each drTank As DataRow In dtTank.Rows
                ' As EquipmentTankTableAdapter.GetNoTanks counts them.
                If Not IsNothing2(drTank("Type")) AndAlso MNStr(drTank("Type")) <> "<None>" Then iNoTanks += 1
                ' The tank number picks the lease columns: TankNo 3 writes Tk3Desc and Tk3PurchNo.
                iTankNo = MNInt(drTank("TankNo"))
                ' Tanks numbered outside 1 to 12 are still counted but have no columns to go to.
                If iTankNo >= 1 And iTankNo <= 12 Then
                    drLease("Tk" & iTankNo & "Desc") = drTank("Description")
                    drLease("Tk" & iTankNo & "PurchNo") = drTank("PurchaseNo")
                End If
            Next
        End If
        ' NoTanks is written even when no tank was counted.
        drLease("NoTanks") = iNoTanks

        ' Without a gas meter, the three gas meter columns keep the values they had.
        If drEGM IsNot Nothing Then
            drLease("GasMeterType") = drEGM("GasMeterType")
            drLease("GasMeterTubeDia") = drEGM("TubeDia")
            drLease("GasMeterPlateSize") = drEGM("GasPlateSize")
        End If
    End Sub

#End Region

End Class
