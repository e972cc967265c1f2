' Handles leases on the main form: adding, deleting, reordering and renaming them through a
' binding source over the dataset's Lease table, and filling the dataset's lookup tables from the
' database. Every database call is gated by bDB and uses a new table adapter whose connection
' string is set from sConnString first. m_dtLease is a second copy of the lease rows; prvAddLease
' passes the pending changes to prvUpdateM_dtLease before the adapter writes them, so the copy
' stays in step. Each reorder first calls prvReGenerateSortOrder, then swaps or reassigns
' SortOrder values and re-sorts by SortOrder then LeaseName. A change of selected lease resets
' equipment or daily state, depending on which menu is active.
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal_DataAccessPkg.DSWinPumperPal
Imports WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters
Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binding source for the lease list; its Current item is the selected lease as a DataRowView,
    ''' and the reorder methods read and write its "SortOrder" column through List and Position.
    ''' </summary>
    Friend WithEvents m_bsLeaseSummary As System.Windows.Forms.BindingSource
    Friend WithEvents cboLeaseSummary As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents seGaugeSheetStartDay As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblGaugeSheetStartDate As System.Windows.Forms.Label

    ''' <summary>
    ''' Starting folder for the change-route dialog, used only when m_sDataFileSpec is empty.
    ''' </summary>
    Private m_sDataFolder As String
    ''' <summary>
    ''' Full path of the current database file; when it is set, its directory replaces m_sDataFolder
    ''' as the dialog's folder.
    ''' </summary>
    Private m_sDataFileSpec As String


    ''' <summary>
    ''' Copy of the lease rows keyed by PropertyNumber, merged from changed rows by
    ''' prvUpdateM_dtLease and kept with no pending changes.
    ''' </summary>
    Private m_dtLease As LeaseDataTable

    ''' <summary>
    ''' Merges a table of changed lease rows into m_dtLease in two passes: added and modified rows
    ''' are copied over the row with the same PropertyNumber, then deleted rows are removed by key.
    ''' A Nothing argument leaves m_dtLease untouched.
    ''' </summary>
    Private Sub prvUpdateM_dtLease(ByVal dtLease As LeaseDataTable)
        Dim dr As DataRow
        Dim drLease As LeaseRow
        Dim bDeleted As Boolean
        Dim sPropertyNumber As String = ""
        If Not dtLease Is Nothing Then
            For Each drLease In dtLease
                ' Reading a field of a deleted DataRow throws, so deleted rows are only flagged
                ' here and handled in the second pass.
                If drLease.RowState = DataRowState.Deleted Then
                    bDeleted = True
                Else
                    sPropertyNumber = drLease("PropertyNumber")
                    dr = m_dtLease.FindByPropertyNumber(sPropertyNumber)
                    CloneDataRow(m_dtLease, drLease, dr)
                End If
            Next
            If bDeleted Then
                ' A DataView filtered to DataViewRowState.Deleted exposes each deleted row's
                ' original values, so PropertyNumber can be read where the row itself no longer
                ' allows it.
                Dim dv As New DataView(dtLease, "", "", DataViewRowState.Deleted)
                Dim drv As DataRowView
                For Each drv In dv
                    sPropertyNumber = drv("PropertyNumber")
                    dr = m_dtLease.FindByPropertyNumber(sPropertyNumber)
                    ' A deleted key that was never in the copy is skipped rather than treated as
                    ' an error.
                    If Not dr Is Nothing Then
                        dr.Delete()
                    End If
                Next
            End If
            ' Commits the merge so the copy holds no pending states; rows deleted above are
            ' removed from it for good.
            m_dtLease.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing when IsNothing2 reports the combo's EditValue as empty, and also when
    ''' reading or converting that value throws, so callers only have to check for Nothing.
    ''' </summary>
    Private Function prvGetSelectedLeaseValue() As String ' PropertyNumber from combo selection.
        Try
            Dim sSelected As String = Nothing
            If Not IsNothing2(cboLeaseSummary.EditValue) Then
                sSelected = cboLeaseSummary.EditValue
            End If
            Return sSelected
        Catch exc As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Asks the database how many leases use the property number; True only for a count above zero.
    ''' Returns False when bDB is off or the count comes back Nothing, e.g. count 0 gives False,
    ''' count 2 gives True.
    ''' </summary>
    Public Function prvCheckExistingLeaseRow(ByVal sPropertyNumber As String) As Boolean
        Dim bbRet As Boolean = False
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.LeaseTableAdapter
            Dim bExisting As Boolean?
            Dim iCount As Int32?
            ta.Connection.ConnectionString = sConnString
            iCount = ta.CheckExistingLease(sPropertyNumber)
            ' With a Nothing count the lifted comparison gives a Nothing Boolean?, which the next
            ' line maps to False.
            bExisting = (iCount > 0)
            bExisting = If(iCount Is Nothing, False, bExisting)
            If bExisting Then
                bbRet = True
            End If

        End If
        Return bbRet
    End Function

    ''' <summary>
    ''' Adds a lease from the add dialog. Uniqueness is checked against the database before any row
    ''' is created, so a duplicate leaves the binding source untouched. The new row is then filled
    ''' in, committed, copied into m_dtLease, written by the adapter and selected.
    ''' </summary>
    Private Sub prvAddLease()
        If bDB Then
            Dim dtLease As DSWinPumperPal.LeaseDataTable
            Dim dfrmAdd As New dfrmAddLease

            Dim drLease As DSWinPumperPal.LeaseRow
            Dim taLease As DSWinPumperPalTableAdapters.LeaseTableAdapter
            Dim iPosition As Int32

            If dfrmAdd.ShowDialog() = DialogResult.OK Then
                taLease = New DSWinPumperPalTableAdapters.LeaseTableAdapter
                taLease.Connection.ConnectionString = sConnString
                If prvCheckExistingLeaseRow(dfrmAdd.PropertyNumber) Then
                    Dim sMsg As String = String.Format("There is already a Lease with Property Number ='{0}'. The Property Number must be unique.", dfrmAdd.PropertyNumber)
                    InfoMsg(sMsg, sApp)
                    Exit Sub
                End If
                m_bsLeaseSummary.AddNew()
                ' Mono's BindingSource leaves Current where it was; the new row is the list's last one.
                m_bsLeaseSummary.Position = m_bsLeaseSummary.Count - 1
                drLease = prvGetCurrentLeaseRow()
                drLease.PropertyNumber = dfrmAdd.PropertyNumber
                drLease.LeaseName = dfrmAdd.LeaseName
                ' The list count already includes the row added by AddNew, so with five existing
                ' leases the new one gets SortOrder 7 and sorts after all of them.
                drLease.SortOrder = m_bsLeaseSummary.List.Count + 1
                m_bsLeaseSummary.EndEdit()
                ' After EndEdit, as Mono's grid shows a committed new row twice until the list is reset.
                m_bsLeaseSummary.ResetBindings(False)
                ' Changes are taken before Update, because a successful adapter Update accepts the
                ' changes and GetChanges would then return nothing to copy.
                dtLease = m_dsWinPumperPal.Lease.GetChanges
                If Not dtLease Is Nothing Then
                    prvUpdateM_dtLease(dtLease)
                End If
                taLease.Update(m_dsWinPumperPal.Lease)
                ' Finds the saved row by PropertyNumber so both the binding source and the combo
                ' point at it after the update.
                iPosition = m_bsLeaseSummary.Find("PropertyNumber", dfrmAdd.PropertyNumber)
                m_bsLeaseSummary.Position = iPosition
                cboLeaseSummary.EditValue = dfrmAdd.PropertyNumber

            End If

        Else
            ' Without a database connection no lease is created, only this message is shown.
            ErrMsg("To create a Lease, you must select or create a route", sApp)
        End If
    End Sub

    ''' <summary>
    ''' Marks the current lease as deleted after a confirmation that defaults to No; EndEdit first
    ''' commits any pending edit on the current row. Nothing is written to the database here;
    ''' prvDeleteLease_Click saves afterwards.
    ''' </summary>
    Private Sub prvDeleteLease()
        Dim dr As DSWinPumperPal.LeaseRow
        If YesNoQuestionMsg("Are you sure you want to delete this Lease?", sApp, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            m_bsLeaseSummary.EndEdit()
            dr = prvGetCurrentLeaseRow()
            dr.Delete()

        End If
    End Sub

    ''' <summary>
    ''' Shows the gauge sheet start day controls only when bUseOperatorForCompany is set, then marks
    ''' the lease menu as active.
    ''' </summary>
    Private Sub prvLeaseSelected()
        If bUseOperatorForCompany Then
            seGaugeSheetStartDay.Visible = True
            lblGaugeSheetStartDate.Visible = True
        Else
            seGaugeSheetStartDay.Visible = False
            lblGaugeSheetStartDate.Visible = False
        End If
        m_bIsLeaseMenuActive = True
    End Sub

    ''' <summary>
    ''' Reloads the list and passes the current PropertyNumber so the selection can be kept. Button
    ''' text "Wells" loads leases, any other text loads wells; sLeaseId stays empty in both cases.
    ''' </summary>
    Public Sub CheckLease2()
        ' Load leases or wells with INA qualifier depending on the current button text.
        Dim sPropertyNumber As String = ""
        Dim sLeaseId As String = ""
        If Not m_bsLeaseSummary.Current Is Nothing Then
            ' Concatenating with "" turns a DBNull or Nothing field into an empty string instead
            ' of throwing.
            sPropertyNumber = m_bsLeaseSummary.Current("PropertyNumber") & ""
        End If
        Select Case btnLeasesOrWells.Text
            Case "Wells"
                prvLoadLeasesOrWells(LeaseLoadOptions.LeasesWithINA, "", sPropertyNumber)
            Case Else
                prvLoadLeasesOrWells(LeaseLoadOptions.WellsWithINA, sLeaseId, sPropertyNumber)
        End Select
    End Sub

    ''' <summary>
    ''' Saves the lease before the flag is cleared, so the save runs while the lease menu still
    ''' counts as active.
    ''' </summary>
    Private Sub prvLeaseDeselected()
        prvSaveLease()
        m_bIsLeaseMenuActive = False
    End Sub

    ''' <summary>
    ''' The lookup is reloaded after the add so the combo lists the new lease.
    ''' </summary>
    Private Sub prvAddLease_Click()
        prvAddLease()
        prvLoadLeaseLookup()

    End Sub

    ''' <summary>
    ''' prvDeleteLease only marks the row, so prvSaveAll must run before the lookups are reloaded,
    ''' or the lease and equipment lookups would still list the deleted lease.
    ''' </summary>
    Private Sub prvDeleteLease_Click()
        prvDeleteLease()
        prvSaveAll()
        prvLoadLeaseLookup()
        prvLoadEquipmentLookup()

    End Sub

    ''' <summary>
    ''' Moves the current lease up one place. SortOrder is regenerated first so the values follow
    ''' the displayed order, then swapped with the row above and re-sorted. E.g. current at position
    ''' 2 with SortOrder 3 and the row above with 2 swap values and the lease lands at position 1.
    ''' </summary>
    Private Sub prvUpLease()
        prvReGenerateSortOrder()

        Dim drvA As DataRowView
        Dim drvB As DataRowView

        Dim iPosA As Int32
        Dim iPosB As Int32

        Dim iSortOrderA As Int32

        drvA = CType(m_bsLeaseSummary.Current, DataRowView)
        iPosA = m_bsLeaseSummary.Position

        ' At the top row nothing is swapped and iPosB keeps its default 0, so the selection stays
        ' on the first row.
        If iPosA > 0 Then
            iPosB = iPosA - 1
            drvB = CType(m_bsLeaseSummary.List(iPosB), DataRowView)
            ' exchange sort order.
            iSortOrderA = drvA("SortOrder")
            drvA("SortOrder") = drvB("SortOrder")
            drvB("SortOrder") = iSortOrderA
        End If
        ' Re-sorting makes the swapped SortOrder values take effect; LeaseName orders rows with
        ' equal SortOrder.
        m_bsLeaseSummary.Sort = "SortOrder,LeaseName"
        m_bsLeaseSummary.Position = iPosB

    End Sub

    ''' <summary>
    ''' Moves the current lease down one place, the mirror of prvUpLease: SortOrder is regenerated,
    ''' swapped with the row below and re-sorted.
    ''' </summary>
    Private Sub prvDownLease()
        prvReGenerateSortOrder()

        Dim drvA As DataRowView
        Dim drvB As DataRowView

        Dim iPosA As Int32
        Dim iPosB As Int32

        Dim iSortOrderA As Int32

        drvA = CType(m_bsLeaseSummary.Current, DataRowView)
        iPosA = m_bsLeaseSummary.Position

        ' iPosB starts at iPosA, so on the last row nothing is swapped and the selection stays
        ' where it is.
        iPosB = iPosA
        If iPosA < m_bsLeaseSummary.List.Count - 1 Then
            iPosB = iPosA + 1
            drvB = CType(m_bsLeaseSummary.List(iPosB), DataRowView)
            ' exchange sort order.
            iSortOrderA = drvA("SortOrder")
            drvA("SortOrder") = drvB("SortOrder")
            drvB("SortOrder") = iSortOrderA
        End If
        m_bsLeaseSummary.Sort = "SortOrder,LeaseName"
        m_bsLeaseSummary.Position = iPosB
    End Sub

    ''' <summary>
    ''' Moves the current lease to the top: it gets SortOrder 1 and the others get 2, 3, … in list
    ''' order. E.g. leases A, B, C, D with C current become C=1, A=2, B=3, D=4.
    ''' </summary>
    Private Sub prvFirstLease()
        prvReGenerateSortOrder()

        Dim drLease As LeaseRow
        drLease = prvGetCurrentLeaseRow()

        Dim sPropertyNumber As String = drLease.PropertyNumber
        Dim drvL As DataRowView
        ' Counting starts at 2 because 1 is reserved for the current lease.
        Dim iSortOrder As Int32 = 2
        For Each drvL In m_bsLeaseSummary.List
            If drvL("PropertyNumber") = sPropertyNumber Then
                drvL("SortOrder") = 1
            Else
                drvL("SortOrder") = iSortOrder
                iSortOrder += 1
            End If
        Next
        m_bsLeaseSummary.Sort = "SortOrder,LeaseName"
        m_bsLeaseSummary.Position = 0
    End Sub

    ''' <summary>
    ''' Moves the current lease to the end: the others get 1, 2, … in list order and the current one
    ''' gets the row count. E.g. A, B, C, D with B current become A=1, C=2, D=3, B=4.
    ''' </summary>
    Private Sub prvLastLease()
        prvReGenerateSortOrder()

        Dim drLease As LeaseRow
        drLease = prvGetCurrentLeaseRow()

        Dim sPropertyNumber As String = drLease.PropertyNumber
        Dim drvL As DataRowView
        Dim iSortOrder As Int32 = 1
        For Each drvL In m_bsLeaseSummary.List
            If drvL("PropertyNumber") = sPropertyNumber Then
                drvL("SortOrder") = m_bsLeaseSummary.Count
            Else
                drvL("SortOrder") = iSortOrder
                iSortOrder += 1
            End If
        Next
        m_bsLeaseSummary.Sort = "SortOrder,LeaseName"
        m_bsLeaseSummary.Position = m_bsLeaseSummary.Count - 1
    End Sub

    ''' <summary>
    ''' After confirmation, sorts the list by LeaseName and runs prvReGenerateSortOrder while that
    ''' order is showing, so the stored order follows the names. The selection is then restored by
    ''' PropertyNumber, falling back to the first row when the lease is not found.
    ''' </summary>
    Private Sub btnLeaseAlpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeaseAlpha.Click
        r = YesNoWarningMsg("Want to sort by 'Lease Name'? This operation can not be undone", "", MessageBoxDefaultButton.Button2)
        If r = Windows.Forms.DialogResult.Yes Then
            Dim drNew As DSWinPumperPal.LeaseRow
            Dim iPosition As Int32
            drNew = prvGetCurrentLeaseRow()
            Dim sPropertyNumber As String = drNew.PropertyNumber
            m_bsLeaseSummary.Sort = "LeaseName"
            prvReGenerateSortOrder()
            iPosition = m_bsLeaseSummary.Find("PropertyNumber", sPropertyNumber)
            If iPosition = -1 Then
                iPosition = 0
            End If
            m_bsLeaseSummary.Position = iPosition
        End If

    End Sub


    ''' <summary>
    ''' Renames the current lease's property number in the database. The new number is checked for
    ''' uniqueness first, then the adapter changes it and all data is reloaded, since the loaded
    ''' rows still carry the old number. The lease is then reselected by its new number.
    ''' </summary>
    Private Sub prvChangePropertyNumber()
        Dim dr As DSWinPumperPal.LeaseRow
        Dim frm As New dfrmChangePropertyNumber

        dr = prvGetCurrentLeaseRow()
        frm.LeaseName = dr.LeaseName
        frm.OldPropertyNumber = dr.PropertyNumber
        frm.PumperPal = Me
        If frm.ShowDialog = DialogResult.OK Then
            Dim taLease As New DSWinPumperPalTableAdapters.LeaseTableAdapter
            Dim sMsg As String
            Dim iPosition As Int32
            taLease.Connection.ConnectionString = sConnString
            If prvCheckExistingLeaseRow(frm.NewPropertyNumber) Then
                sMsg = String.Format("There is already a Lease with PropertyNumber='{0}'", frm.NewPropertyNumber)
                InfoMsg(sMsg, sApp)
                Exit Sub
            End If
            Try
                ' Arguments are passed new first, old second.
                taLease.ChangePropertyNumber(frm.NewPropertyNumber, frm.OldPropertyNumber)
                prvLoadAll() ' Load all.
                iPosition = m_bsLeaseSummary.Find("PropertyNumber", frm.NewPropertyNumber)
                m_bsLeaseSummary.Position = iPosition
                cboLeaseSummary.EditValue = frm.NewPropertyNumber
                ' The cached PropertyNumber, LeaseName and ProducingMethod are refreshed from the
                ' reloaded current row so later code does not use the old number.
                m_sPropertyNumber = m_bsLeaseSummary.Current("PropertyNumber") & ""
                m_sLeaseName = m_bsLeaseSummary.Current("LeaseName") & ""
                m_sProdMethLT = m_bsLeaseSummary.Current("ProducingMethod") & ""
            Catch exc As Exception
                ' Any failure in the rename or the reload is shown as a message and not rethrown.
                ErrMsg(exc.Message, sApp)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Reacts to a new lease selection. m_bLeaseSummary_SelectedIndexChanged is True while this
    ''' runs so code it calls can tell it was started by a lease change. With the equipment menu
    ''' active it clears equipment data and reselects the open tab; with the daily menu active it
    ''' reloads the daily summary.
    ''' </summary>
    Private Sub LeaseSummary_SelectedIndexChanged()
        d("==================================================")
        d("LeaseSummary_SelectedIndexChanged")
        m_bLeaseSummary_SelectedIndexChanged = True
        If m_bIsEquipmentMenuActive Then
            prvClearEquipment()
            ' Tab index 0 to 9 maps to one equipment flag each, in tab order; any other index sets
            ' no flag.
            Select Case m_tbEquipment.SelectedTabPageIndex
                Case 0
                    m_bIsEquipmentDataCollectedSelected = True
                Case 1
                    m_bIsEquipmentGasMeterSelected = True
                Case 2
                    m_bIsEquipmentTanksSelected = True
                Case 3
                    m_bIsEquipmentPumpingUnitSelected = True
                Case 4
                    m_bIsEquipmentPlungerSelected = True
                Case 5
                    m_bIsEquipmentCompressorSelected = True
                Case 6
                    m_bIsEquipmentSubPumpSelected = True
                Case 7
                    m_bIsEquipmentWellSelected = True
                Case 8
                    m_bIsEquipmentNotesSelected = True
                Case 9
                    m_bIsEquipmentOtherSelected = True
            End Select
            prvEquipmentSelected()
        ElseIf m_bIsDailyMenuActive Then
            prvClearDaily()
            prvLoadDailySummary()

            ' When bTabChanged1stActive is set, the selection-changed and start-control steps are
            ' skipped for this pass.
            If Not bTabChanged1stActive Then
                prvDailySummary_SelectionChanged()
                prvSetStartControlForDailyTab()
            End If
            ' Reset to false as tab is loading 1st time
            bTabChanged1stActive = False

        End If
        m_bLeaseSummary_SelectedIndexChanged = False
    End Sub


    ''' <summary>
    ''' Like the loaders that follow, clears its lookup table before filling it so reloads replace
    ''' rows instead of adding to them, and does nothing when bDB is off.
    ''' </summary>
    Private Sub prvLoadLeaseLookup()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.LeaseLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.LeaseLookup.Clear()
            ta.Fill(m_dsWinPumperPal.LeaseLookup)
        End If

    End Sub

    Private Sub prvLoadProducingMethod()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.ProducingMethodLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.ProducingMethodLookup.Clear()
            ta.Fill(m_dsWinPumperPal.ProducingMethodLookup)
        End If
    End Sub

    Private Sub prvLoadLeaseStatus()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.LeaseStatusLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.LeaseStatusLookup.Clear()
            ta.Fill(m_dsWinPumperPal.LeaseStatusLookup)
        End If
    End Sub


    Private Sub prvLoadGasMeterType()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.GasMeterTypeLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.GasMeterTypeLookup.Clear()
            ta.Fill(m_dsWinPumperPal.GasMeterTypeLookup)
        End If
    End Sub

    Private Sub prvLoadTapType()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.TapTypeLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.TapTypeLookup.Clear()
            ta.Fill(m_dsWinPumperPal.TapTypeLookup)
        End If
    End Sub

    Private Sub prvLoadTankType()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.TankTypeLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.TankTypeLookup.Clear()
            ta.Fill(m_dsWinPumperPal.TankTypeLookup)
        End If
    End Sub

    Private Sub prvLoadTankUse()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.TankUseLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.TankUseLookup.Clear()
            ta.Fill(m_dsWinPumperPal.TankUseLookup)
        End If
    End Sub

    Private Sub prvLoadCylinderType()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.CylinderTypeLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.CylinderTypeLookup.Clear()
            ta.Fill(m_dsWinPumperPal.CylinderTypeLookup)
        End If
    End Sub

    Private Sub prvLoadCalcMethod()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.CalcMethodLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.CalcMethodLookup.Clear()
            ta.Fill(m_dsWinPumperPal.CalcMethodLookup)
        End If
    End Sub

    Private Sub prvLoadTicketType()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.TicketTypeLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.TicketTypeLookup.Clear()
            ta.Fill(m_dsWinPumperPal.TicketTypeLookup)
        End If
    End Sub

    Private Sub prvLoadTransporter()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.TransporterLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.TransporterLookup.Clear()
            ta.Fill(m_dsWinPumperPal.TransporterLookup)
        End If
    End Sub

    Private Sub prvLoadStatus()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.StatusLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.StatusLookup.Clear()
            ta.Fill(m_dsWinPumperPal.StatusLookup)
        End If
    End Sub

    Private Sub prvLoadReason()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.ReasonLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.ReasonLookup.Clear()
            ta.Fill(m_dsWinPumperPal.ReasonLookup)

        End If
    End Sub

    ''' <summary>
    ''' Fills Reason2Lookup with only the rows for the given category.
    ''' </summary>
    Private Sub prvLoadReason2(ByVal sCategory As String)
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.Reason2LookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.Reason2Lookup.Clear()
            ta.Fill(m_dsWinPumperPal.Reason2Lookup, sCategory)

        End If
    End Sub


    ''' <summary>
    ''' Fills Reason2LookupStatus with only the rows for the given category.
    ''' </summary>
    Private Sub prvLoadReason2Status(ByVal sCategory As String)
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.Reason2LookupStatusTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.Reason2LookupStatus.Clear()
            ta.Fill(m_dsWinPumperPal.Reason2LookupStatus, sCategory)
        End If
    End Sub

    Private Sub prvLoadTankNumber()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.TankNumberLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.TankNumberLookup.Clear()
            ta.Fill(m_dsWinPumperPal.TankNumberLookup)
        End If
    End Sub

    Private Sub prvLoadMechReason()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.MechReasonLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.MechReasonLookup.Clear()
            ta.Fill(m_dsWinPumperPal.MechReasonLookup)
        End If
    End Sub

    Private Sub prvLoadCondReason()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.CondReasonLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.CondReasonLookup.Clear()
            ta.Fill(m_dsWinPumperPal.CondReasonLookup)
        End If
    End Sub

    Private Sub prvLoadWaterTicketType()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.WaterTicketTypeLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.WaterTicketTypeLookup.Clear()
            ta.Fill(m_dsWinPumperPal.WaterTicketTypeLookup)
        End If
    End Sub

    Private Sub prvLoadPumpingUnitReason()
        If bDB Then
            Dim ta As New DSWinPumperPalTableAdapters.PumpingUnitReasonLookupTableAdapter
            ta.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.PumpingUnitReasonLookup.Clear()
            ta.Fill(m_dsWinPumperPal.PumpingUnitReasonLookup)
        End If
    End Sub

    ''' <summary>
    ''' Refills the lookup tables one by one. The Reason2 lookups are not included here because they
    ''' need a category.
    ''' </summary>
    Private Sub prvLoadLookupTables()
        prvLoadProducingMethod()
        prvLoadLeaseStatus()
        prvLoadLeaseLookup()
        prvLoadGasMeterType()
        prvLoadTapType()
        prvLoadTankType()
        prvLoadTankUse()
        prvLoadCalcMethod()
        prvLoadEquipmentLookup()
        prvLoadTicketType()
        prvLoadTransporter()
        prvLoadStatus()
        prvLoadReason()
        prvLoadCylinderType()
        prvLoadTankNumber()
        prvLoadMechReason()
        prvLoadCondReason()
        prvLoadWaterTicketType()
        prvLoadTicketTypeLookup()
        prvLoadDispositionCodeLookup()
        prvLoadPumpingUnitReason()
    End Sub

    Private Sub prvNotesSelected()
        ' Nothing to do.
    End Sub

    ''' <summary>
    ''' Leaving the notes view saves the pumper data.
    ''' </summary>
    Private Sub prvNotesDeselected()
        prvSavePumper()
    End Sub

    ''' <summary>
    ''' Empties every table in the dataset and clears the initialized flags, so code that checks
    ''' those flags treats the lease, equipment, company and pumper data as not yet loaded.
    ''' </summary>
    Private Sub prvClearData()
        m_dsWinPumperPal.Clear()
        m_bIsLeaseInitialized = False
        m_bIsEquipmentInitialized = False
        m_bIsCompanyInitialized = False
        m_bIsPumperInitialized = False
    End Sub

    ''' <summary>
    ''' Opens the change-route dialog at the current database's folder, or at m_sDataFolder when no
    ''' database file is set, and passes the current file path.
    ''' </summary>
    Private Sub prvChangeRoute()
        Dim frm As New dfrmChangeRoute

        If String.IsNullOrEmpty(m_sDataFileSpec) Then
            frm.DatabaseFolder = m_sDataFolder
        Else
            frm.DatabaseFolder = IO.Path.GetDirectoryName(m_sDataFileSpec)
        End If
        frm.CurrentDatabase = m_sDataFileSpec
        frm.ShowDialog()

    End Sub


End Class
