' Builds the gauge-sheet report table from each lease's daily rows and tickets, judges whether a
' daily row shows production, gathers the daily row and its equipment data before a calculation,
' and parses tank gauge strings into inches. prvCreateGaugeReportDataset works on a copy of the
' Daily table and adds a keyed GaugeSheet table, related to Lease, to the caller's DataSet.
' prvLoadDataForCalc picks the daily summary row, taking the on-screen tank gauges when the tanks
' view is selected, then calls the loaders for each kind of equipment data the row asks for.
' prvGetTankInches turns one "top/bottom" gauge string into total inches for the inventory
' calculation.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.Devices
Imports Microsoft
Imports System.Security.Permissions
Imports System.Diagnostics

Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.LookAndFeel 
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Imports WinPumperPal_DataAccessPkg.DSWinPumperPal
Imports WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters
Imports WinPumperPal_DataAccessPkg.DataAccess

Imports WinPumperPal.SqlCEDatabaseCreatorPkg

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form


#Region "Class Variables"
    ''' <summary>
    ''' Count of tanks on the current equipment; sets how many TankGaugeN fields, 1 to 12, are
    ''' rewritten from the on-screen gauge boxes.
    ''' </summary>
    Dim m_iEquipNoTanks As Int32
    ''' <summary>
    ''' When True, the daily tanks view is selected: tank gauges are read from the text edits and
    ''' the tank reload in prvLoadDataForCalc is skipped.
    ''' </summary>
    Dim m_bIsDailyTanksSelected As Boolean
#End Region

    ''' <summary>
    ''' Adds a "GaugeSheet" table and a Lease-to-GaugeSheet relation to dsPumperPal, so calling it
    ''' twice on the same DataSet fails because the table and relation names already exist. Each
    ''' daily row becomes one or more sheet rows, one per comment line or run ticket for that day,
    ''' numbered by Page and PageRow within the lease.
    ''' </summary>
    Public Sub prvCreateGaugeReportDataset(ByRef dsPumperPal As DataSet)
        ' Comments longer than this many characters are split across extra sheet rows.
        Const GaugeLineWidth As Integer = 30

        Dim sMsg As String = ""
        Dim iLineWidth As Integer = GaugeLineWidth

        Dim drDaily As DataRow
        Dim sPropertyNumber As String = ""
        Dim iPageLine As Integer = GaugeLineWidth

        ' Works on a copy, so the added columns and the rewritten Comments never touch the
        ' DataSet's own Daily table.
        Dim dtDailyCopy As DataTable = dsPumperPal.Tables("Daily").Copy()
        Util.DataTableAddColumn(dtDailyCopy, "Page", DataType.Int32, True)
        Util.DataTableAddColumn(dtDailyCopy, "PageRow", DataType.Int32, True)
        Util.DataTableAddColumn(dtDailyCopy, "Day", DataType.Int32, True)
        Util.DataTableAddColumn(dtDailyCopy, "DayRow", DataType.Int32, True)

        Util.DataTableAddColumn(dtDailyCopy, "TkNo", DataType.String, True)
        Util.DataTableAddColumn(dtDailyCopy, "TicketNo", DataType.String, True)
        Util.DataTableAddColumn(dtDailyCopy, "Open", DataType.String, True)
        Util.DataTableAddColumn(dtDailyCopy, "Close", DataType.String, True)
        Util.DataTableAddColumn(dtDailyCopy, "GrossBbls", DataType.Single, True)

        ' Moves the paging columns to the front so every table cloned from this copy shares that
        ' column order.
        dtDailyCopy.Columns("Page").SetOrdinal(0)
        dtDailyCopy.Columns("PageRow").SetOrdinal(1)
        dtDailyCopy.Columns("DayRow").SetOrdinal(2)
        dtDailyCopy.Columns("Day").SetOrdinal(3)

        ' Clone copies only the schema; GaugeSheet starts empty and receives first rows here and
        ' extra rows through the later Merge.
        Dim dtGaugeSheet As DataTable = dtDailyCopy.Clone()
        dtGaugeSheet.TableName = "GaugeSheet"

        ' The key PropertyNumber+Page+PageRow is unique per sheet line; Merge matches incoming
        ' rows on it, and ImportRow fails on a repeated key.
        Dim colArray(2) As DataColumn
        colArray(0) = dtGaugeSheet.Columns("PropertyNumber")
        colArray(1) = dtGaugeSheet.Columns("Page")
        colArray(2) = dtGaugeSheet.Columns("PageRow")
        dtGaugeSheet.PrimaryKey = colArray

        dsPumperPal.Tables.Add(dtGaugeSheet)

        ' Added with the default constraints, so Lease.PropertyNumber must be unique and every
        ' GaugeSheet PropertyNumber must exist in Lease, or the add or the later imports throw.
        Dim relLeaseGaugeSheet As New DataRelation("relLease_GaugeSheet",
                                        dsPumperPal.Tables("Lease").Columns("PropertyNumber"),
                                      dsPumperPal.Tables("GaugeSheet").Columns("PropertyNumber"))

        dsPumperPal.Relations.Add(relLeaseGaugeSheet)

        ' Temp collects the extra rows, second and later, for each day across all leases; it is
        ' merged into GaugeSheet once at the end.
        Dim dtPageData As DataTable = dtGaugeSheet.Clone()
        dtPageData.TableName = "Temp"

        ' Temp2 holds one lease's full set of rows, first and extra, so they can be repeated as
        ' page 2 when the lease has more than three tanks.
        Dim dtPageData1 As DataTable = dtGaugeSheet.Clone()
        dtPageData1.TableName = "Temp2"

        Dim iNumRows As Integer = 0
        Dim dvDailyTicket As DataView
        Dim drvDailyTicket As DataRowView
        Dim iNumRunTickets As Integer
        Dim iNumTanks As Integer
        Dim iDay As Integer
        Dim iRow As Integer
        Dim iPage As Integer = 0
        Dim iOutRow As Integer = 0
        Dim iTempRow As Integer
        Dim aryGaugeComments() As String = Nothing
        Dim sDispositionCode As String
        Dim dtDate As DateTime

        Dim sWhere As String

        Dim iMaxRow As Integer

        ' Write lease data
        Debug.Print("=============================")

        ' Only rows with IsLease=1 are printed, in LeaseName order, which is also the order
        ' PageRow numbers are assigned.
        Dim dvLease As New DataView(dsPumperPal.Tables("Lease"), "IsLease=1", "LeaseName", DataViewRowState.CurrentRows)
        For Each drvLease As DataRowView In dvLease
            Debug.Print(drvLease("LeaseName") & "(" & drvLease("PropertyNumber") & ")")

            iNumTanks = Util.MNInt(drvLease("NoTanks"))

            ' Get daily data for lease
            Dim drDailyArray As DataRow() = dtDailyCopy.Select("PropertyNumber='" & Replace(drvLease("PropertyNumber"), "'", "''") & "'", "Date")

            ' Paging restarts per lease: PageRow counts from 1 across all of that lease's days,
            ' and Temp2 is emptied so page 2 holds only this lease.
            iPage = 1
            iOutRow = 0
            dtPageData1.Clear()

            For Each drDaily In drDailyArray

                iMaxRow = 1
                iNumRunTickets = 0
                iNumRows = 1
                iRow = 1

                ' Process comments field
                sMsg = Util.MNStr(drDaily("Comments"))
                ' Property and date are kept so the extra rows for this day can carry them, since
                ' they are built from a new row rather than a copy.
                sPropertyNumber = drDaily("PropertyNumber")
                dtDate = drDaily("Date")

                iDay = DateAndTime.Day(drDaily("Date"))
                drDaily("Day") = iDay
                drDaily("DayRow") = iRow

                ' Write overflow to temp array
                If sMsg.Length > iLineWidth Then
                    aryGaugeComments = Util.ParseMsgIntoLines(sMsg, iLineWidth, iNumRows)
                    drDaily("Comments") = aryGaugeComments(0)
                End If

                ' Process run tickets
                sWhere = "PropertyNumber='" & Replace(drDaily("PropertyNumber"), "'", "''") & "' AND [Date]=" & Util.Sd2(dtDate) & " AND [DispositionCode] IN ('WTRHAUL','OILRUN','ADJUSTMENT','DRAWOFF','LACT')"
                ' Apostrophes in the property number are doubled to fit the DataView filter
                ' syntax. Only the five listed disposition codes count as run tickets on the
                ' sheet.
                dvDailyTicket = New DataView(dsPumperPal.Tables("DailyTicket"), sWhere, "", DataViewRowState.CurrentRows)
                iNumRunTickets = dvDailyTicket.Count

                ' Add first run ticket to row
                If iNumRunTickets > 0 Then
                    ' The first ticket fills the day's own row, and any later tickets go on the
                    ' extra rows built below.
                    drvDailyTicket = dvDailyTicket.Item(0)
                    sDispositionCode = Util.MNStr(drvDailyTicket("DispositionCode"))

                    ' TkNo is the disposition's letter, a dash and the trimmed tank number, so an
                    ' OILRUN on tank " 2 " gives "O-2". A LACT ticket shows "LM" with a blank
                    ' ticket number, and any other code leaves both columns empty.
                    Select Case sDispositionCode
                        Case "WTRHAUL"
                            drDaily("TkNo") = "W" & "-" & drvDailyTicket("TankNumber").ToString().Trim()
                            drDaily("TicketNo") = drvDailyTicket("TicketNumber")
                        Case "OILRUN"
                            drDaily("TkNo") = "O" & "-" & drvDailyTicket("TankNumber").ToString().Trim()
                            drDaily("TicketNo") = drvDailyTicket("TicketNumber")
                        Case "ADJUSTMENT"
                            drDaily("TkNo") = "A" & "-" & drvDailyTicket("TankNumber").ToString().Trim()
                            drDaily("TicketNo") = drvDailyTicket("TicketNumber")
                        Case "DRAWOFF"
                            drDaily("TkNo") = "D" & "-" & drvDailyTicket("TankNumber").ToString().Trim()
                            drDaily("TicketNo") = drvDailyTicket("TicketNumber")
                        Case "LACT"
                            drDaily("TkNo") = "LM"
                            drDaily("TicketNo") = ""
                    End Select

                    ' Gauges and barrels are copied whatever the disposition, LACT included.
                    drDaily("Open") = drvDailyTicket("OpenGauge")
                    drDaily("Close") = drvDailyTicket("CloseGauge")
                    drDaily("GrossBbls") = drvDailyTicket("Bbls")

                End If

                ' Get the largest number of rows
                If iNumRows > iMaxRow Then iMaxRow = iNumRows
                If iNumRunTickets > iMaxRow Then iMaxRow = iNumRunTickets

                ' Increment page row
                iOutRow = iOutRow + 1

                ' Write first row to GaugeSheet
                drDaily("Page") = 1
                ' The first row of a day is always labelled page 1, and the extra rows use iPage,
                ' which also stays 1 while the lease loop runs.
                drDaily("PageRow") = iOutRow
                ' The first row goes straight into GaugeSheet, while the extra rows reach it only
                ' through Temp and the Merge.
                dtGaugeSheet.ImportRow(drDaily)

                If iNumTanks > 3 Then
                    ' Write new row into temp table 2 it will be written back to gauge sheet after paging is complete
                    dtPageData1.ImportRow(drDaily)
                End If

                ' Write additional rows for date if necessary
                For iTempRow = 1 To iMaxRow - 1
                    Dim drNew As DataRow
                    ' Extra rows keep the PageRow count running, so the day's rows sit together
                    ' and the next day starts after them.
                    iOutRow = iOutRow + 1
                    drNew = dtPageData.NewRow()

                    drNew("PropertyNumber") = sPropertyNumber
                    drNew("Date") = dtDate
                    drNew("Page") = iPage
                    drNew("PageRow") = iOutRow
                    ' DayRow numbers the lines within one day, from 1 on the first row to iMaxRow
                    ' on the last.
                    drNew("DayRow") = iTempRow + 1

                    ' Comment lines past those produced for this day are left empty. For a short
                    ' comment iNumRows is 1, so the array, possibly left over from an earlier day,
                    ' is never read.
                    If iTempRow <= iNumRows - 1 Then drNew("Comments") = aryGaugeComments(iTempRow)

                    ' Ticket index iTempRow matches the row offset, since ticket 0 is already on
                    ' the day's first row.
                    If iTempRow <= iNumRunTickets - 1 Then
                        drvDailyTicket = dvDailyTicket.Item(iTempRow)
                        sDispositionCode = Util.MNStr(drvDailyTicket("DispositionCode"))

                        Select Case sDispositionCode
                            Case "WTRHAUL"
                                drNew("TkNo") = "W" & "-" & drvDailyTicket("TankNumber").ToString().Trim()
                                drNew("TicketNo") = drvDailyTicket("TicketNumber")
                            Case "OILRUN"
                                drNew("TkNo") = "O" & "-" & drvDailyTicket("TankNumber").ToString().Trim()
                                drNew("TicketNo") = drvDailyTicket("TicketNumber")
                            Case "ADJUSTMENT"
                                drNew("TkNo") = "A" & "-" & drvDailyTicket("TankNumber").ToString().Trim()
                                drNew("TicketNo") = drvDailyTicket("TicketNumber")
                            Case "DRAWOFF"
                                drNew("TkNo") = "D" & "-" & drvDailyTicket("TankNumber").ToString().Trim()
                                drNew("TicketNo") = drvDailyTicket("TicketNumber")
                            Case "LACT"
                                drNew("TkNo") = "LM"
                                drNew("TicketNo") = ""
                        End Select

                        drNew("Open") = drvDailyTicket("OpenGauge")
                        drNew("Close") = drvDailyTicket("CloseGauge")
                        drNew("GrossBbls") = drvDailyTicket("Bbls")
                    End If

                    ' Rows go into Temp before any copy is made; Temp2 gets its own copy so page 2
                    ' can be relabelled without changing Temp.
                    dtPageData.Rows.Add(drNew)
                    If iNumTanks > 3 Then
                        dtPageData1.ImportRow(drNew)
                    End If

                Next
            Next

            ' With more than three tanks the lease's entire row set is repeated as page 2, keeping
            ' the same PageRow numbers. The key still differs from page 1 because Page is part of
            ' it.
            If iNumTanks > 3 Then
                iPage = 2

                For Each dr As DataRow In dtPageData1.Rows
                    dr("Page") = iPage
                    dtPageData.ImportRow(dr)
                Next
            End If

        Next

        ' Marks Temp's rows as Unchanged so they arrive in GaugeSheet in that state rather than as
        ' Added.
        dtPageData.AcceptChanges()

        ' Finalize paging
        dsPumperPal.Tables("GaugeSheet").Merge(dtPageData)

        ' The default view lists each property's lines in page order and then line order; the
        ' DataTable's own row order is unchanged.
        dsPumperPal.Tables("GaugeSheet").DefaultView.Sort = "[PropertyNumber],Page,PageRow"

    End Sub

    Friend WithEvents TankNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The per-tank feet and inch boxes for the top and bottom gauges, read four at a time by
    ''' prvGetCurrentDailySummaryRowUpdatedWithTanks.
    ''' </summary>
    Friend WithEvents m_txtDailyTankFtTop1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchTop1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtBottom1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchBottom1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtTop2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchTop2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtBottom2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchBottom2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchTop3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtTop3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchBottom3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtBottom3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchTop4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtTop4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchBottom4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtBottom4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchTop5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtTop5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchBottom5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtBottom5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchTop6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtTop6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchBottom6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtBottom6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchTop7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtTop7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchBottom7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtBottom7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchBottom10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchTop11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtTop11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchBottom11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtBottom11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchTop12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtTop12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankInchBottom12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtDailyTankFtBottom12 As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' True when the current daily summary row shows more than 0.15 of oil, water and gas
    ''' production added together. A missing row counts as no production.
    ''' </summary>
    Public Function IsProd() As Boolean
        Dim dSumOil As Double
        Dim drDaily As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()

        If drDaily IsNot Nothing Then
            dSumOil = Util.MNDbl(drDaily("OilProduction")) +
          Util.MNDbl(drDaily("WaterProduction")) +
          Util.MNDbl(drDaily("GasProduction"))
            ' Strictly greater: a total of exactly 0.15 returns False, and 0.2 returns True.
            If dSumOil > 0.15 Then Return True Else Return False
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Same test as the overload above, applied to a given row instead of the current one.
    ''' </summary>
    Public Function IsProd(ByVal drDaily As DSWinPumperPal.DailyRow) As Boolean
        Dim dSumOil As Double

        If drDaily IsNot Nothing Then
            dSumOil = Util.MNDbl(drDaily("OilProduction")) +
          Util.MNDbl(drDaily("WaterProduction")) +
          Util.MNDbl(drDaily("GasProduction"))
            If dSumOil > 0.15 Then Return True Else Return False
        Else
            Return False
        End If
    End Function
  
    ''' <summary>
    ''' Returns the daily summary row used for the calculation, or Nothing when there is no current
    ''' row. As a side effect it loads each kind of equipment data the EquipmentDataCollected row
    ''' asks for.
    ''' </summary>
    Private Function prvLoadDataForCalc(ByVal rowCurrentEquipDataCollected As DSWinPumperPal.EquipmentDataCollectedRow) As DSWinPumperPal.DailyRow
        Dim drDaily As DSWinPumperPal.DailyRow
        Dim bLoadTanks As Boolean
        Dim bLoadWaterHauls As Boolean
        Dim bLoadWaterMeter As Boolean
        Dim bLoadRunTickets As Boolean


        ' With the tanks view selected, the gauges typed on screen are written into the row first,
        ' so the calculation sees unsaved edits.
        If m_bIsDailyTanksSelected Then
            drDaily = prvGetCurrentDailySummaryRowUpdatedWithTanks()
        Else
            drDaily = prvGetCurrentDailySummaryRow()
        End If

        ' Nothing is loaded unless both rows exist; the daily row is still returned when only the
        ' equipment row is missing.
        If drDaily IsNot Nothing And rowCurrentEquipDataCollected IsNot Nothing Then

            ' Each flag on the equipment row chooses one loader; its matching view-selected flag
            ' stops a reload that would replace what is on screen.
            bLoadTanks = Util.MNBln(rowCurrentEquipDataCollected("EquipDatTanks"))
            bLoadRunTickets = Util.MNBln(rowCurrentEquipDataCollected("EquipDatRunTickets"))
            bLoadWaterHauls = Util.MNBln(rowCurrentEquipDataCollected("EquipDatWaterHauls"))
            bLoadWaterMeter = Util.MNBln(rowCurrentEquipDataCollected("EquipDatWaterMeter"))

            If rowCurrentEquipDataCollected IsNot Nothing Then

                ' Tanks are loaded by the equipment row's property and date, while the other
                ' loaders use the daily row's.
                If bLoadTanks And Not m_bIsDailyTanksSelected Then prvLoadEquipmentTank(rowCurrentEquipDataCollected.PropertyNumber, rowCurrentEquipDataCollected._Date)
                ' The run ticket flag loads both ordinary run tickets and LACT data.
                If bLoadRunTickets And Not m_bIsDailyRunTicketSelected Then
                    prvLoadDailyRunTicket(drDaily.PropertyNumber, drDaily._Date)
                    prvLoadDailyLACT(drDaily.PropertyNumber, drDaily._Date)

                End If
                If bLoadWaterHauls And Not m_bIsDailyWaterHaulsSelected Then prvLoadDailyWaterHauls(drDaily.PropertyNumber, drDaily._Date)
                ' Water meter data is loaded when either water hauls or water meter is flagged,
                ' unless the water meter view is selected.
                If (bLoadWaterMeter Or bLoadWaterHauls) And Not m_bIsDailyWaterMeterSelected Then prvLoadDailyWaterMeter(drDaily.PropertyNumber, drDaily._Date)

            End If
        End If
        Return drDaily
    End Function

    ''' <summary>
    ''' Fetches the current daily summary row and overwrites TankGauge1 through TankGaugeN with
    ''' strings built from the on-screen boxes, N being m_iEquipNoTanks. The row is changed in
    ''' place.
    ''' </summary>
    Private Function prvGetCurrentDailySummaryRowUpdatedWithTanks() As DSWinPumperPal.DailyRow
        Dim drDaily As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()

        If drDaily IsNot Nothing Then
            ' Each tank's field is written only when the equipment has at least that many tanks,
            ' so with 3 tanks TankGauge4 to TankGauge12 keep their stored values. A count above 12
            ' writes only the 12 fields.
            If m_iEquipNoTanks >= 1 Then drDaily.TankGauge1 = prvSaveDailyTanksOnDailySummaryTanksField(
                                                            m_txtDailyTankFtTop1,
                                                            m_txtDailyTankInchTop1,
                                                            m_txtDailyTankFtBottom1,
                                                            m_txtDailyTankInchBottom1)
            If m_iEquipNoTanks >= 2 Then drDaily.TankGauge2 = prvSaveDailyTanksOnDailySummaryTanksField(
                                                            m_txtDailyTankFtTop2,
                                                            m_txtDailyTankInchTop2,
                                                            m_txtDailyTankFtBottom2,
                                                            m_txtDailyTankInchBottom2)

            If m_iEquipNoTanks >= 3 Then drDaily.TankGauge3 = prvSaveDailyTanksOnDailySummaryTanksField(
                                                            m_txtDailyTankFtTop3,
                                                            m_txtDailyTankInchTop3,
                                                            m_txtDailyTankFtBottom3,
                                                            m_txtDailyTankInchBottom3)
            If m_iEquipNoTanks >= 4 Then drDaily.TankGauge4 = prvSaveDailyTanksOnDailySummaryTanksField(
                                                            m_txtDailyTankFtTop4,
                                                            m_txtDailyTankInchTop4,
                                                            m_txtDailyTankFtBottom4,
                                                            m_txtDailyTankInchBottom4)
            If m_iEquipNoTanks >= 5 Then drDaily.TankGauge5 = prvSaveDailyTanksOnDailySummaryTanksField(
                                                            m_txtDailyTankFtTop5,
                                                            m_txtDailyTankInchTop5,
                                                            m_txtDailyTankFtBottom5,
                                                            m_txtDailyTankInchBottom5)
            If m_iEquipNoTanks >= 6 Then drDaily.TankGauge6 = prvSaveDailyTanksOnDailySummaryTanksField(
                                                            m_txtDailyTankFtTop6,
                                                            m_txtDailyTankInchTop6,
                                                            m_txtDailyTankFtBottom6,
                                                            m_txtDailyTankInchBottom6)
            If m_iEquipNoTanks >= 7 Then drDaily.TankGauge7 = prvSaveDailyTanksOnDailySummaryTanksField(
                                                            m_txtDailyTankFtTop7,
                                                            m_txtDailyTankInchTop7,
                                                            m_txtDailyTankFtBottom7,
                                                            m_txtDailyTankInchBottom7)
            If m_iEquipNoTanks >= 8 Then drDaily.TankGauge8 = prvSaveDailyTanksOnDailySummaryTanksField(
                                                            m_txtDailyTankFtTop8,
                                                            m_txtDailyTankInchTop8,
                                                            m_txtDailyTankFtBottom8,
                                                            m_txtDailyTankInchBottom8)
            If m_iEquipNoTanks >= 9 Then drDaily.TankGauge9 = prvSaveDailyTanksOnDailySummaryTanksField(
                                                            m_txtDailyTankFtTop9,
                                                            m_txtDailyTankInchTop9,
                                                            m_txtDailyTankFtBottom9,
                                                            m_txtDailyTankInchBottom9)
            If m_iEquipNoTanks >= 10 Then drDaily.TankGauge10 = prvSaveDailyTanksOnDailySummaryTanksField(
                                                            m_txtDailyTankFtTop10,
                                                            m_txtDailyTankInchTop10,
                                                            m_txtDailyTankFtBottom10,
                                                            m_txtDailyTankInchBottom10)
            If m_iEquipNoTanks >= 11 Then drDaily.TankGauge11 = prvSaveDailyTanksOnDailySummaryTanksField(
                                                            m_txtDailyTankFtTop11,
                                                            m_txtDailyTankInchTop11,
                                                            m_txtDailyTankFtBottom11,
                                                            m_txtDailyTankInchBottom11)
            If m_iEquipNoTanks >= 12 Then drDaily.TankGauge12 = prvSaveDailyTanksOnDailySummaryTanksField(
                                                            m_txtDailyTankFtTop12,
                                                            m_txtDailyTankInchTop12,
                                                            m_txtDailyTankFtBottom12,
                                                            m_txtDailyTankInchBottom12)

        End If


        ' Returns Nothing when there is no current row, in which case nothing is written.
        Return drDaily
    End Function


    ''' <summary>
    ''' Calculates the top and bottom gauge inches needed for calculating the inventory for the daily sheet calculation.
    ''' This method will display warnings if the gauge information is invalid.
    ''' </summary>
    ''' 
    ''' <param name="sTankGauges">String containing the gauge information from the DB.</param>
    ''' <param name="iTankNo">Tank's number being worked with.</param>
    ''' <param name="dOilTopInches">Receives the top gauge in inches.</param>
    ''' <param name="dWaterInches">Receives the bottom gauge in inches.</param>
    ''' 
    Private Function prvGetTankInches(ByVal sTankGauges As String, ByVal iTankNo As Integer, ByRef dOilTopInches As Double, ByRef dWaterInches As Double) As Boolean
        Dim aryStrings As String()
        Dim aryTopWaterAndOverWaterGauges As String()
        Dim aryTopWaterHundredthGauges As String()
        Dim aryBottomWaterAndOverWaterGauges As String()
        Dim aryBottomWaterHundredthGauges As String()
        Dim bErrorsOccured As Boolean
        Dim sOilTopGauge As String
        Dim sOilBottomGauge As String
        Dim sOilTopInches As String
        Dim sOilBottomInches As String
        Dim dOilTopGaugeFeet As Double
        Dim dOilTopGaugeInches As Double
        Dim dOilTopGaugeQtrInches As Double
        Dim dWaterTopGaugeFeet As Double
        Dim dWaterTopGaugeInches As Double
        Dim dWaterTopGaugeQtrInches As Double

        ' A blank or all-space gauge string is an error for the tank: both outputs are zeroed and
        ' False is returned.
        If sTankGauges.Trim().Length = 0 Then
            v(String.Format("Tanks - Gauges are required for tank #{0}", iTankNo))
            dOilTopInches = 0
            dWaterInches = 0
            Return False
        End If

        ' Expected form is "top/bottom", with each side "feet-inches.quarters". Example:
        ' "5-6.2/1-3.1" gives a top of 5 ft 6 in and 2 quarters, and a bottom of 1 ft 3 in and 1
        ' quarter.
        aryStrings = sTankGauges.Split("/"c)
        sOilTopGauge = aryStrings(0)
        aryTopWaterAndOverWaterGauges = sOilTopGauge.Split("-"c)
        ' Val reads the leading number and returns 0 when there is none, so a bad feet value
        ' becomes 0 rather than an error.
        dOilTopGaugeFeet = Val(aryTopWaterAndOverWaterGauges(0))

        If aryTopWaterAndOverWaterGauges.GetUpperBound(0) > 0 Then
            ' The inches text is passed through Val and back to a string, so text after the number
            ' is dropped before splitting on the decimal point. The digit after the point is read
            ' as quarter inches.
            sOilTopInches = CStr(Val(aryTopWaterAndOverWaterGauges(1)))
            aryTopWaterHundredthGauges = sOilTopInches.Split("."c)

            ' Checks continue after a failed check, so one call can produce several messages for
            ' the same tank before returning False.
            dOilTopGaugeInches = Val(aryTopWaterHundredthGauges(0))

            ' TTD Case: 3732 - Inches for oil top gauge being reduced without manager entering updates on tank gauges in the Dec 2012 release.
            '                  This was introduced during TTD Case: 3225
            ' Adding the error back for inches above the 11 to let the system warn after it is fixed.
            If dOilTopGaugeInches > 11 Then
                v(String.Format("Tanks - Inches for top gauge can not be greater than or equal to 12 for tank #{0}", iTankNo))
                bErrorsOccured = True
            End If

            ' Without a decimal part the quarter count is 0, so "5-6" means 5 ft 6 in exactly.
            If aryTopWaterHundredthGauges.GetUpperBound(0) > 0 Then
                dOilTopGaugeQtrInches = Val(aryTopWaterHundredthGauges(1))
                ' TTD Case: 3220 - Gauge calculations are calculating erronious values
                '                  This was introduced during TTD Case: 3225
                ' Adding the error back since we need the system to warn on legacy data errors
                If dOilTopGaugeQtrInches > 3 Then
                    v(String.Format("Tanks - Qtr for top gauge can not exceed 3 for tank #{0}", iTankNo))
                    bErrorsOccured = True
                End If
            Else
                dOilTopGaugeQtrInches = 0
            End If

        Else
            dOilTopGaugeInches = 0
            dOilTopGaugeQtrInches = 0
        End If

        ' The bottom side is optional; without a "/" the bottom feet, inches and quarters keep
        ' their default of 0, so dWaterInches comes out as 0.
        If aryStrings.GetUpperBound(0) > 0 Then
            sOilBottomGauge = aryStrings(1)
            aryBottomWaterAndOverWaterGauges = sOilBottomGauge.Split("-"c)
            dWaterTopGaugeFeet = Val(aryBottomWaterAndOverWaterGauges(0))

            If aryBottomWaterAndOverWaterGauges.GetUpperBound(0) > 0 Then

                sOilBottomInches = CStr(Val(aryBottomWaterAndOverWaterGauges(1)))
                aryBottomWaterHundredthGauges = sOilBottomInches.Split("."c)
                dWaterTopGaugeInches = Val(aryBottomWaterHundredthGauges(0))

                ' TTD Case: 3732 - Inches for oil top gauge being reduced without manager entering updates on tank gauges in the Dec 2012 release.
                '                  This was introduced during TTD Case: 3225
                ' Adding the error back for inches above the 11 to let the system warn after it is fixed.
                If dWaterTopGaugeInches > 11 Then
                    v(String.Format("Tanks - Inches for bottom gauge can not be greater than or equal to 12 for tank #{0}", iTankNo))
                    bErrorsOccured = True
                End If

                If aryBottomWaterHundredthGauges.GetUpperBound(0) > 0 Then
                    dWaterTopGaugeQtrInches = Val(aryBottomWaterHundredthGauges(1))
                    ' TTD Case: 3220 - Gauge calculations are calculating erronious values
                    '                  This was introduced during TTD Case: 3225
                    ' Adding the error back since we need the system to warn on legacy data errors
                    If dWaterTopGaugeQtrInches > 3 Then
                        v(String.Format("Tanks - Qtr for bottom gauge can not exceed 3 for tank #{0}", iTankNo))
                        bErrorsOccured = True
                    End If
                Else
                    dWaterTopGaugeQtrInches = 0
                End If

            Else
                dWaterTopGaugeInches = 0
                dWaterTopGaugeQtrInches = 0
            End If

        Else
            dWaterInches = 0
        End If

        ' On any range error both outputs are zeroed and False is returned, so a caller never gets
        ' a partly valid pair.
        If bErrorsOccured Then
            dOilTopInches = 0
            dWaterInches = 0
            Return False
        End If

        ' Total inches = 12 × feet + inches + 0.25 × quarters. Example: "5-6.2/1-3.1" gives 60 + 6
        ' + 0.5 = 66.5 for the top and 12 + 3 + 0.25 = 15.25 for the bottom.
        dOilTopInches = ((12 * dOilTopGaugeFeet) + dOilTopGaugeInches) + (dOilTopGaugeQtrInches * 0.25)
        dWaterInches = ((12 * dWaterTopGaugeFeet) + dWaterTopGaugeInches) + (dWaterTopGaugeQtrInches * 0.25)
        Return True
    End Function

End Class
