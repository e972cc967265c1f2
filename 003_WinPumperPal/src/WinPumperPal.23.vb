' Main form logic for a route of pumper data. On load it reads the shortcut keys, picks the
' downtime reason lookups, loads the data file and the first lease, and shows the daily review; on
' close it saves the screen position and then all data. Tab events on the main and daily tab
' controls call per-page Selected and Deselected routines, so leaving a page stores and
' recalculates its values and entering a page refreshes it. m_bsReloadDailyTabs links the two tab
' controls: leaving the Daily main tab sets it, and returning reloads the visible daily sub-page
' once. bLoaded stays False until Load finishes, and the daily deselect handler does nothing until
' then.
Imports DevExpress

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports DevComponents.DotNetBar.Controls

Imports WinPumperPal.DataAccessPkg
Imports WinPumperPal.SqlCEDatabaseCreatorPkg

Imports System.IO

Imports System.ComponentModel

Imports System.Diagnostics

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once at startup, and the order matters. Shortcut keys and the route name come first,
    ''' prvInitializedControls runs before prvLoadAll, a lease is selected before prvDailySelected
    ''' loads history, and bLoaded is set only at the very end. Any exception not caught by the
    ''' inner blocks is reported and leaves bLoaded False.
    ''' </summary>
    Private Sub WinPumperPal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Debug.Print("----------")

        Dim gc As GridColumn
        'Store position in tag for restore when
        'Populating gvDaily columns in workflow order
        For Each gc In gvDaily.Columns
            ' The Tag holds an Integer. A column that is hidden at this point has a VisibleIndex
            ' of -1 in the XtraGrid, so -1 is stored for it.
            gc.Tag = gc.VisibleIndex
            Debug.Print(gc.Name & gc.VisibleIndex.ToString)
        Next

        Try
            '2011.07.03 remove the alternative color for even rows on daily review grid
            gvDaily.OptionsView.EnableAppearanceEvenRow = False

            Dim aShortcutKeys As String()
            Dim i As Integer
            Dim aKeyValue() As String

            m_sDataFolder = sDataFolder
            'Load shortcut keys
            Try
                'Read shortcut keys file in application folder
                sTemp = GetFileContents(sAppFolder & "ShortcutKeys.txt")
            Catch ex As Exception
                ' A read failure is only reported and loading continues, so the split below works
                ' on whatever sTemp already holds.
                ErrMsg("Can not read shortcut keys file", sApp)
            End Try
            ' Entries are separated by ';' and written key=value, e.g.
            ' "F2=Save;F3=Next;F2=Other;Bad". Empty entries and entries without '=' (Bad) are
            ' skipped, and only the text between the first and second '=' becomes the value. The
            ' first entry for a key wins, so F2 maps to Save and the later F2 is ignored.
            aShortcutKeys = Split(sTemp, ";")
            For i = 0 To aShortcutKeys.Length - 1
                If aShortcutKeys(i) <> "" Then
                    aKeyValue = Split(aShortcutKeys(i), "=")
                    If aKeyValue.Length > 1 Then
                        If Not m_htblShortcutKeys.ContainsKey(aKeyValue(0)) Then
                            m_htblShortcutKeys.Add(aKeyValue(0), aKeyValue(1))
                        End If
                    End If
                End If
            Next

            ' sLastRoute names the data file to open. With RouteLoadOptions.Create, a new route is
            ' built before anything is loaded from it.
            m_sDataFileSpec = sLastRoute
            If RouteLoadOption = RouteLoadOptions.Create Then
                prvCreateRoute()
            End If
            ' With downtime type "C", the second reason lists bind to their own lookup tables;
            ' with any other type, the reason captions are relabelled as numbered slots #1 and #2.
            If sDowntimeType = "C" Then
                m_bsWellheadReason2.DataMember = "Reason2Lookup"
                m_bsDailyStatusReason2.DataMember = "Reason2LookupStatus"
            Else
                lblDowntimeReason1.Text = "#1:"
                lblDowntimeReason2.Text = "#2:"
                lblStatusDowntimeReason1.Text = "#1:"
                lblStatusDowntimeReason2.Text = "#2:"
            End If
            ' The title uses the route file name without folder or extension, e.g. North.sdf gives
            ' "PumperPal 4 -> North Route".
            Me.Text = "PumperPal 4 -> " & GetFileNameWithoutExtension(m_sDataFileSpec) & " Route"
            ' Mono's Binding pulls a label's text back into the row also while showing the row, and can't parse
            ' the "" of an empty number: as under .NET, "" goes into the row as the column's null.
            For Each lbl As Label In {lblBopd, lblBwpd, lblPumpEfficiency}
                ' DataBindings("Text") is indexed directly, so each of these three labels must
                ' already have a Text binding when this runs. Any non-empty value is left to the
                ' binding's normal parsing.
                AddHandler lbl.DataBindings("Text").Parse, Sub(o As Object, ev As ConvertEventArgs) If Equals(ev.Value, "") Then ev.Value = DBNull.Value
            Next
            prvInitializedControls()
            Try
                ' A failed load is not rethrown. The data file is backed up, the exception text is
                ' mailed with the backup attached, and startup carries on with whatever was
                ' loaded.
                prvLoadAll()
            Catch ex As Exception
                '2011.04.01 if error loading data then backup and send an email
                ErrMsg("An Error occurred loading data. An email will be created with a backup of the data file.  Please send the email and contact technical support for further assistance.")
                prvBackup(sDataFileSpec, sBackupFolder, True, sBackupFileSpec, iBackupsToRetain)
                sMsg = ex.ToString
                SendEmail("Error loading PumperPal data file", sMsg, sBackupFileSpec)
            End Try
            ' The first lease row becomes the selected lease, and its property number, name and
            ' producing method are cached in fields for the daily pages. Appending "" turns a null
            ' LeaseName into an empty string. With no leases, these fields keep their previous
            ' values.
            If m_dsWinPumperPal.Lease.Count > 0 Then
                cboLeaseSummary.EditValue = m_dsWinPumperPal.Lease.Rows(0).Item("PropertyNumber")
                m_sPropertyNumber = prvGetSelectedLeaseValue()
                m_sLeaseName = m_bsLeaseSummary.Current("LeaseName") & ""
                m_sProdMethLT = MNStr(m_bsLeaseSummary.Current("ProducingMethod"))
            End If

            'Load history
            Try
                ' History is loaded for the lease chosen above. A failure here gets the same
                ' backup and email handling as the main load.
                prvDailySelected()
            Catch ex As Exception
                '2011.04.01 if error loading data then backup and send an email
                ErrMsg("An Error occurred loading data. An email will be created with a backup of the data file.  Please send the email and contact technical support for further assistance.")
                prvBackup(sDataFileSpec, sBackupFolder, True, sBackupFileSpec, iBackupsToRetain)
                sMsg = ex.ToString
                SendEmail("Error loading PumperPal data file", sMsg, sBackupFileSpec)
            End Try

            'Display build
            Dim dt As Date
            Dim sVersion As String
            ' dt is passed along with the exe path and supplies the build date, shown as MM/dd/yy
            ' under the version.
            sVersion = VersionNumber(sAppFolder & "WinPumperPal.exe", dt)
            lblVersion.Text = "ver " & sVersion & vbNewLine & dt.ToString("MM/dd/yy")

            'Ensure splash form is displayed for 2 seconds
            If Not IsNothing(Splash) Then
                ' If sw shows 0.7 s elapsed, the thread sleeps (2 - 0.7) * 1000 = 1300 ms, so the
                ' splash stays up for about 2 s in total. A startup that took 2 s or longer closes
                ' the splash at once.
                Dim nSeconds As Double = sw.Elapsed.TotalSeconds
                sw.Stop()
                If nSeconds < 2 Then
                    Sleep(CInt((2 - nSeconds) * 1000))
                End If
                Splash.Close()
            End If

            ' The position is read from the user ini under "Main", the same key FormClosing writes
            ' to.
            RestoreScreenPos("Main", UserIni, Me)

            ' Both tab controls open on their first page, so the daily review is what the user
            ' sees first.
            m_tbMain.SelectedTabPageIndex = 0
            m_tbEquipment.SelectedTabPageIndex = 0

            prvBtnLeasesOrWellsEnable()

            ' The menu check and the grid footer are set together from bGridTotal, so the menu
            ' item matches the footer's state.
            If bGridTotal Then
                tsShowGridTotal.Checked = True
                gvDaily.OptionsView.ShowFooter = True
            Else
                tsShowGridTotal.Checked = False
                gvDaily.OptionsView.ShowFooter = False
            End If
            ' From here on, handlers guarded by bLoaded, such as daily tab deselecting, do their
            ' work.
            bLoaded = True

        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Only the window position is saved here; the data is saved in FormClosed, after the form has
    ''' closed.
    ''' </summary>
    Private Sub WinPumperPal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        SaveScreenPos("Main", UserIni, Me)

    End Sub

    Private Sub WinPumperPal_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' All data is saved before the application exits. If saving throws, the message is
            ' shown and Application.Exit is not reached from this handler.
            prvSaveAll()
            System.Windows.Forms.Application.Exit()
        Catch ex As Exception
            ErrMsg(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after a main tab becomes current. Each page reloads its data on entry, which pairs with
    ''' m_tbMain_Deselecting writing the data back on exit.
    ''' </summary>
    Private Sub m_tbMain_Selected(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageEventArgs) Handles m_tbMain.Selected
        Dim nCurRow As Integer
        Select Case e.PageIndex
            Case 0
                'Daily tab selected
                'bLoaded set to false on load so events are not executed
                'before data is loaded. Set to true after load
                prvDailySelected()
                CheckLease()
                ' The flag is raised when the Daily tab is left. On return, the visible daily
                ' sub-page is reloaded once for a lease that may have changed, and the flag is
                ' cleared until the next departure.
                If m_bsReloadDailyTabs Then
                    Select Case m_tbDaily.SelectedTabPageIndex
                        Case 0
                            prvDailyGasMeterSelected()
                        Case 1
                            prvDailyTanksSelected()
                        Case 2
                            prvDailyWellheadSelected()
                        Case 3
                            prvDailyRunTicketSelected()
                        Case 4
                            prvDailyWaterHaulsSelected()
                        Case 5
                            prvDailyWaterMeterSelected()
                        Case 6
                            prvDailyCompressorSelected()
                        Case 7
                            prvDailyPlungerSelected()
                        Case 8
                            prvDailyDehydratorSelected()
                        Case 9
                            prvDailyWellTestSelected()
                        Case 10
                            prvDailyStatusSelected()
                        Case 11
                            'bIsDailyOtherSelected moved to tab selected - also daily2daily called
                            prvDailyOtherDailySelected()
                            prvDailyOtherMonthlySelected()
                    End Select
                    m_bsReloadDailyTabs = False
                End If
            Case 1
                'Leases tab selected
                CheckLease2()
                prvLeaseSelected()
                ' The lease grid gets its data source on first use. Forcing it to initialize moves
                ' the binding source, so the position is read before and written back after.
                If IsNothing(gvLeaseSummary.DataSource) Then
                    nCurRow = m_bsLeaseSummary.Position
                    grdLease.ForceInitialize()
                    'NextBtn_Click uses BindingSource to all grid rows
                    'Grid rows are not sorted after initialized
                    m_bsLeaseSummary.Position = nCurRow
                End If
            Case 2 'Equipment
                'All changes must be seen on screen so they can be made before changing tabs
                CheckLease2()
                prvEquipmentSelected()
            ' The reports panel is enabled before the page logic runs; no report data is reloaded
            ' here.
            Case 3 'Reports
                m_pnlReports.Enabled = True
                prvReportSelected()
                'Reports are reloaded when clicking reload button
            Case 4 'Notes
                prvNotesSelected()
            Case 5 'Pumper
                prvPumperSelected()
            Case 6 'Company
                prvCompanySelected()

        End Select
    End Sub

    ''' <summary>
    ''' Runs before the current main tab is left, switching on the tab that is still selected. Each
    ''' page writes its edits back here, before the next page's Selected handler reads them.
    ''' </summary>
    Private Sub m_tbMain_Deselecting(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageCancelEventArgs) Handles m_tbMain.Deselecting
        Select Case m_tbMain.SelectedTabPageIndex
            Case 0 'Daily tab
                'SelectedGridRow set in prvDailyDeselected method
                prvDailyDeselected()
                'Reset so when returned it will default
                m_bsReloadDailyTabs = True
                ' With no leases there is no current row to mark, so marking is skipped, but
                ' prvSaveLease still runs.
                If m_bsLeaseSummary.Count > 0 Then
                    'Lease checked to indicate it has data on form
                    m_bsLeaseSummary.Current("Checked") = True
                End If
                ' The Checked flag set above is already on the row when prvSaveLease runs.
                prvSaveLease()
            Case 1 'Leases tab
                prvLeaseDeselected()
            Case 2 'Equipment
                'Basic properties may need to be updated (e.g. Put On, Pull Location)
                'and reasons on notes page
                prvEquipmentDeselected()
                prvSaveLease()
            ' The Reports page has nothing to store when it is left.
            Case 3 'Reports 
            Case 4 'Notes
                prvNotesDeselected()
            Case 5 'Pumper
                prvPumperDeselected()
            Case 6 'Company
                prvCompanyDeselected()
        End Select
    End Sub

    ''' <summary>
    ''' Reloads the list opposite to what the button offers: a button reading "Wells" means leases
    ''' are shown, so leases are reloaded, and any other text reloads wells. The current property
    ''' number is passed along; with no current row an empty string is passed, and the API number
    ''' passed for wells is always empty here.
    ''' </summary>
    Public Sub CheckLease()
        Dim sPropertyNumber As String = ""
        Dim LeaseAPINumber As String = ""

        If Not IsNothing(m_bsLeaseSummary.Current) Then
            'Do not set selected lease - leave as it is
            sPropertyNumber = m_bsLeaseSummary.Current("PropertyNumber")
        End If
        If btnLeasesOrWells.Text = "Wells" Then
            prvLoadLeasesOrWells(LeaseLoadOptions.Leases, , sPropertyNumber)
        Else 'Must be Leases
            prvLoadLeasesOrWells(LeaseLoadOptions.Wells, LeaseAPINumber, sPropertyNumber)
        End If
    End Sub

    ''' <summary>
    ''' Page indexes are fixed: 0 gas meter, 1 tanks, 2 wellhead, 3 run ticket, 4 water hauls, 5
    ''' water meter, 6 compressor, 7 plunger, 8 dehydrator, 9 well test, 10 status, 11 other.
    ''' Reordering the pages in the designer needs matching changes here and in the other daily tab
    ''' routines.
    ''' </summary>
    Private Sub m_tbDaily_Selected(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageEventArgs) Handles m_tbDaily.Selected
        Select Case e.PageIndex
            Case 0
                prvDailyGasMeterSelected()
            Case 1
                'Tank Tab
                prvDailyTanksSelected()
            Case 2 'Wellhead
                prvDailyWellheadSelected()
            Case 3
                prvDailyRunTicketSelected()
            Case 4
                prvDailyWaterHaulsSelected()
            Case 5 'Water Meter
                prvDailyWaterMeterSelected()
            Case 6 'Compressor
                prvDailyCompressorSelected()
            Case 7 'Plunger
                prvDailyPlungerSelected()
            Case 8 'Dehydrator
                prvDailyDehydratorSelected()
            Case 9 'Well Test
                prvDailyWellTestSelected()
            Case 10
                prvDailyStatusSelected()
            Case 11
                prvDailyOtherDailySelected()
                prvDailyOtherMonthlySelected()
                ' Only the Other page records its selection in a flag, and its deselect clears
                ' that flag.
                m_bIsDailyOtherSelected = True
        End Select

    End Sub
    ''' <summary>
    ''' Does the same as the Selected event but takes the page that is currently selected, so code
    ''' can refresh the visible daily page without a tab change.
    ''' </summary>
    Public Sub m_tbDaily_Selected2()
        Select Case m_tbDaily.SelectedTabPageIndex
            Case 0
                prvDailyGasMeterSelected()
            Case 1
                'Tank Tab
                prvDailyTanksSelected()
            Case 2 'Wellhead
                prvDailyWellheadSelected()
            Case 3
                prvDailyRunTicketSelected()
            Case 4
                prvDailyWaterHaulsSelected()
            Case 5 'Water Meter
                prvDailyWaterMeterSelected()
            Case 6 'Compressor
                prvDailyCompressorSelected()
            Case 7 'Plunger
                prvDailyPlungerSelected()
            Case 8 'Dehydrator
                prvDailyDehydratorSelected()
            Case 9 'Well Test
                prvDailyWellTestSelected()
            Case 10
                prvDailyStatusSelected()
            Case 11
                prvDailyOtherDailySelected()
                prvDailyOtherMonthlySelected()
                m_bIsDailyOtherSelected = True
        End Select
    End Sub
    ''' <summary>
    ''' e.PageIndex is the page being left, so that page's values are stored before the switch.
    ''' During startup, or while bTabChanged1stActive is set, nothing runs, not even the final
    ''' calculation.
    ''' </summary>
    Private Sub m_tbDaily_Deselecting(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageCancelEventArgs) Handles m_tbDaily.Deselecting
        If Not bLoaded Then
            Exit Sub
        End If
        If bTabChanged1stActive Then
            Exit Sub
        End If
        Select Case e.PageIndex
            Case 0
                prvDailyGasMeterDeselected()

            Case 1
                'Tank Tab
                prvDailyTanksDeselected()
            Case 2 'Wellhead
                prvDailyWellheadDeselected()
            Case 3
                prvDailyRunTicketDeselected()
            Case 4
                prvDailyWaterHaulsDeselected()
            Case 5 'Water Meter
                prvDailyWaterMeterDeselected()
            Case 6 'Compressor
                prvDailyCompressorDeselected()
            Case 7 'Plunger
                prvDailyPlungerDeselected()
            Case 8 'Dehydrator
                prvDailyDehydratorDeselected()
            Case 9 'Well Test
                prvDailyWellTestDeselected()
            Case 10
                prvDailyStatusDeselected()
            Case 11
                prvDailyOtherDailyDeselected()
                prvDailyOtherMonthlyDeselected()
                m_bIsDailyOtherSelected = False
        End Select

        'regardless of tab deselected - validate and calc
        'some values (e.g. oilHaled) are not passed in code but should be validated
        prvCalcAndValidate(sMsg)
    End Sub
    ''' <summary>
    ''' Works like the Deselecting handler, but it stores the currently selected page and has no
    ''' bLoaded or bTabChanged1stActive guard, so the caller decides when it runs.
    ''' </summary>
    Public Sub m_tbDaily_Deselecting2()
        Select Case m_tbDaily.SelectedTabPageIndex
            Case 0
                prvDailyGasMeterDeselected()

            Case 1
                'Tank Tab
                prvDailyTanksDeselected()
            Case 2 'Wellhead
                prvDailyWellheadDeselected()
            Case 3
                prvDailyRunTicketDeselected()
            Case 4
                prvDailyWaterHaulsDeselected()
            Case 5 'Water Meter
                prvDailyWaterMeterDeselected()
            Case 6 'Compressor
                prvDailyCompressorDeselected()
            Case 7 'Plunger
                prvDailyPlungerDeselected()
            Case 8 'Dehydrator
                prvDailyDehydratorDeselected()
            Case 9 'Well Test
                prvDailyWellTestDeselected()
            Case 10
                prvDailyStatusDeselected()
            Case 11
                prvDailyOtherDailyDeselected()
                prvDailyOtherMonthlyDeselected()
                m_bIsDailyOtherSelected = False
        End Select

        'regardless of tab deselected - validate and calc
        'some values (e.g. oilHaled) are not passed in code but should be validated
        prvCalcAndValidate(sMsg)
    End Sub

    ''' <summary>
    ''' Every case is empty, so this handler never sets e.Cancel and never keeps focus on the daily
    ''' tabs.
    ''' </summary>
    Private Sub m_tbDaily_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles m_tbDaily.Validating
        Select Case m_tbDaily.SelectedTabPageIndex
            Case 0
            Case 1 'Tank
            Case 2 'Wellhead
            Case 3 'Run Ticket
            Case 4 'Water Haul
            Case 5 'Water Meter
                'Currently no fields to validate
            Case 6 'Compressor
                'Validate downtime when tab deselected.
                'otherwise if user clicks calc and goes back to before the form is calculated
                'then the downtime validation does not show even though there is a problem
            Case 7 'Plunger
            Case 8 'Dehydrator
            Case 9 'Well Test
            Case 10 'Status
            Case 11 'Other

        End Select
    End Sub

    ''' <summary>
    ''' Runs after the new daily page is shown, and only while m_bIsDailyMenuActive is set.
    ''' </summary>
    Private Sub m_tbDaily_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) _
    Handles m_tbDaily.SelectedPageChanged
        'Daily2Daily is called
        'if page was on another tab then it should be set to fresh
        'when 1st active tab is found the page was already fresh and tab was not changed
        'n.b. changing tabs cleared the fields but not the triggers
        If Not m_bIsDailyMenuActive Then
            Exit Sub
        End If
        ' Subtracting 2 shifts the page index: case 0 is Wellhead (index 2), case 3 is Water Meter
        ' (5) and case 4 is Compressor (6), and other pages match no case. Each case also needs
        ' that page's own selected flag before it recalculates.
        Select Case m_tbDaily.SelectedTabPageIndex - 2
            Case 0 'Wellhead
                If m_bIsDailyWellHeadSelected Then
                    prvPumpingUnitCalcFuel()
                    prvWellheadValidate()
                End If

            Case 3 'Water Meter
                '05182011 disable btnWaterMeterCalc
                If m_bIsDailyWaterMeterSelected Then
                    prvEnableDailyWaterMeterControls()
                End If
            Case 4 'Compressor
                If m_bIsDailyCompressorSelected Then
                    prvCompValidateDowntimeAndCalcFuel()
                End If
        End Select
        ' The start control is set for whichever page is now shown, whether or not a case above
        ' matched.
        prvSetStartControlForDailyTab()
    End Sub
    ''' <summary>
    ''' Colours the wellhead inputs to show what needs entry: yellow marks an expected field and
    ''' SystemColors.Window clears the mark. It only changes colours and visibility and empties the
    ''' shut-in boxes; it returns nothing and blocks nothing.
    ''' </summary>
    Public Sub prvWellheadValidate()

        '04282011 change from border color to back color
        '05022011 wellhead calc fields change from yellow to info
        If IsFacility(cboProducingMethod_.Text) Then
            txtCsgPres.BackColor = SystemColors.Window
            txtTbgPres.BackColor = SystemColors.Window
            txtChokeSize.BackColor = SystemColors.Window
        Else
            txtCsgPres.BackColor = Color.Yellow
            txtTbgPres.BackColor = Color.Yellow
            txtChokeSize.BackColor = Color.Yellow
        End If

        'Show BHP and freq for subpump
        If cboProducingMethod_.Text = "SUB PUMP" And bShowBHPForSubPump Then
            txtBHP.Visible = True : lblBHP.Visible = True
            txtFreq.Visible = True : lblFreq.Visible = True
        Else
            txtBHP.Visible = False : lblBHP.Visible = False
            txtFreq.Visible = False : lblFreq.Visible = False
        End If

        If cboStatus.Text = "SI" Then
            'When a well is shutin with pressure and a "Shutin with pressure" reason is not picked then
            'producing time will be zero with a positive shutin downtime
            'DownTime displayed on screen

            If MNDbl(m_txtDailyWellheadDownTime.EditValue) = 24 Then
                txtSIPressure.BackColor = Color.Yellow
                txtSIHours.BackColor = Color.Yellow
            Else
                txtSIPressure.BackColor = SystemColors.Window
                txtSIHours.BackColor = SystemColors.Window
            End If
            m_txtDailyWellheadDownTime.BackColor = Color.Yellow
            cboReasons1.BackColor = Color.Yellow
            If sDowntimeType = "C" Then cboReasons2.BackColor = Color.Yellow

        Else
            ' For a well that is not shut in, the shut-in boxes are emptied so old values don't
            ' stay on it. Reasons are marked only when downtime is above zero, e.g. 3.5 h marks
            ' them and 0 clears them.
            txtSIPressure.BackColor = SystemColors.Window
            txtSIHours.BackColor = SystemColors.Window
            txtSIPressure.Text = ""
            txtSIHours.Text = ""
            m_txtDailyWellheadDownTime.BackColor = SystemColors.Window
            If MNDbl(m_txtDailyWellheadDownTime.EditValue) > 0 Then
                'Download from FC is treated like shutin since Reason1 is not picked yet
                cboReasons1.BackColor = Color.Yellow
                If sDowntimeType = "C" Then cboReasons2.BackColor = Color.Yellow
            Else
                cboReasons1.BackColor = SystemColors.Window
                If sDowntimeType = "C" Then cboReasons2.BackColor = SystemColors.Window
            End If
        End If
    End Sub

    ''' <summary>
    ''' A begin date after today is reported, reset to dtmNow, and e.Cancel keeps focus in the box.
    ''' The range step still runs afterwards: with begin on the 10th and end on the 8th, end moves
    ''' to the 10th before prvBeginDate_ValueChanged reacts.
    ''' </summary>
    Private Sub m_dtpBeginDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles m_dtpBeginDate.Validating
        If m_dtpBeginDate.Value.Date > Now.Date Then
            ErrMsg("Begin date can not be after today", sApp)
            m_dtpBeginDate.Value = dtmNow
            e.Cancel = True
        End If
        Try
            If m_dtpBeginDate.Value > m_dtpEndDate.Value Then
                m_dtpEndDate.Value = m_dtpBeginDate.Value
            End If
            prvBeginDate_ValueChanged()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the begin date check, except that a rejected future date skips the range step and
    ''' prvEndDate_ValueChanged. A valid end date before the begin date pulls the begin date back to
    ''' it.
    ''' </summary>
    Private Sub m_dtpEndDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles m_dtpEndDate.Validating
        If m_dtpEndDate.Value.Date > Now.Date Then
            ErrMsg("End date can not be after today", sApp)
            m_dtpEndDate.Value = dtmNow
            e.Cancel = True
        Else
            Try
                If m_dtpEndDate.Value < m_dtpBeginDate.Value Then
                    m_dtpBeginDate.Value = m_dtpEndDate.Value
                End If
                prvEndDate_ValueChanged()
            Catch ex As Exception
                ErrMsg(ex, sApp)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reacts when the current daily summary row changes. Each flag marks a phase (creating,
    ''' changing dates, selecting or clearing the summary) in which code moves the position itself
    ''' and reloads afterwards, so during those phases this handler does nothing.
    ''' </summary>
    Private Sub m_bsDailySummary_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_bsDailySummary.CurrentChanged
        Try
            'Do not reload form after this is called
            If Not m_bCreatingDailySummary And Not m_bIsDailyChangingDate And Not m_bIsDailySummarySelected _
            And Not m_bClearDailySummary Then
                ' The day's editors show the new row before it is worked on (Mono's binding shows it
                ' only after this event).
                For Each b As Binding In m_bsDailySummary.CurrencyManager.Bindings : b.ReadValue() : Next
                prvDailySummary_SelectionChanged()
            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub
    ''' <summary>
    ''' The button handlers only wrap their routines, so an exception is shown as a message rather
    ''' than going unhandled.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Try
            prvBtnNext_Click()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub
    Private Sub btnPrevious_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        Try
            prvBtnPrevious_Click()

        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub
    ''' <summary>
    ''' Differential, temperature and line pressure feed this calculation. It reruns whenever any of
    ''' the three boxes is left, even if its value is unchanged.
    ''' </summary>
    Private Sub m_txtDailyGasMeter_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_txtDailyGasMeterDifferential.Leave, _
    m_txtDailyGasMeterTemperature.Leave, m_txtDailyGasMeterLinePressure.Leave
        Try
            prvCalculateLinearAndSqRoot()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Cumulative and prior cumulative readings feed the displacement meter calculation, which is
    ''' redone when either box is left.
    ''' </summary>
    Private Sub m_txtDailyGasMeterCum_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_txtDailyGasMeterCum.Leave, m_txtDailyGasMeterPriorCum.Leave
        Try
            prvCalcDisplacGasMeter()
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves the four gauge boxes (feet and inches, top and bottom) of each of twelve
    ''' tanks. It finds the tank and side from the sender's name, checks that side's height, then
    ''' compares top with bottom, and shows any message on the edited box.
    ''' </summary>
    Private Sub prvDailyTankFields_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) _
    Handles m_txtDailyTankFtTop8.Validating, m_txtDailyTankInchTop8.Validating, _
    m_txtDailyTankFtBottom8.Validating, m_txtDailyTankInchBottom8.Validating, _
    m_txtDailyTankFtTop9.Validating, m_txtDailyTankInchTop9.Validating, _
    m_txtDailyTankFtBottom9.Validating, m_txtDailyTankInchBottom9.Validating, _
    m_txtDailyTankFtTop1.Validating, m_txtDailyTankInchTop1.Validating, _
    m_txtDailyTankFtBottom1.Validating, m_txtDailyTankInchBottom1.Validating, _
    m_txtDailyTankFtTop2.Validating, m_txtDailyTankInchTop2.Validating, _
    m_txtDailyTankFtBottom2.Validating, m_txtDailyTankInchBottom2.Validating, _
    m_txtDailyTankFtTop3.Validating, m_txtDailyTankInchTop3.Validating, _
    m_txtDailyTankFtBottom3.Validating, m_txtDailyTankInchBottom3.Validating, _
    m_txtDailyTankFtTop4.Validating, m_txtDailyTankInchTop4.Validating, _
    m_txtDailyTankFtBottom4.Validating, m_txtDailyTankInchBottom4.Validating, _
    m_txtDailyTankFtTop5.Validating, m_txtDailyTankInchTop5.Validating, _
    m_txtDailyTankFtBottom5.Validating, m_txtDailyTankInchBottom5.Validating, _
    m_txtDailyTankFtTop6.Validating, m_txtDailyTankInchTop6.Validating, _
    m_txtDailyTankFtBottom6.Validating, m_txtDailyTankInchBottom6.Validating, _
    m_txtDailyTankFtTop7.Validating, m_txtDailyTankInchTop7.Validating, _
    m_txtDailyTankFtBottom7.Validating, m_txtDailyTankInchBottom7.Validating, _
    m_txtDailyTankFtTop10.Validating, m_txtDailyTankInchTop10.Validating, _
    m_txtDailyTankFtBottom10.Validating, m_txtDailyTankInchBottom10.Validating, _
    m_txtDailyTankFtTop11.Validating, m_txtDailyTankInchTop11.Validating, _
    m_txtDailyTankFtBottom11.Validating, m_txtDailyTankInchBottom11.Validating, _
    m_txtDailyTankFtTop12.Validating, m_txtDailyTankInchTop12.Validating, _
    m_txtDailyTankFtBottom12.Validating, m_txtDailyTankInchBottom12.Validating
        ' A sender that is not a TextEdit is ignored. Errors are only displayed and e.Cancel is
        ' never set, so focus can leave a box that fails.
        Dim txt As TextEdit = TryCast(sender, TextEdit)
        If Not txt Is Nothing Then
            'txt matches and sender is a textbox - convert
            Dim bTank As Boolean = False
            Dim nTank As Integer
            Dim nLeft2 As Integer
            Dim sErrorMsg As String
            Dim sFtTop As String, sFtBottom As String, sInchTop As String, sInchBottom As String
            Dim txtFtTop As TextEdit, txtInchTop As TextEdit
            Dim txtFtBottom As TextEdit, txtInchBottom As TextEdit
            Dim dFtTopDirect As Decimal, dInchTopDirect As Decimal
            Dim dFtBottomDirect As Decimal, dInchBottomDirect As Decimal


            'Get the value of nTank to be validated
            Select Case Strings.Right(txt.Name, 2)
                Case "10", "11", "12"
                    nLeft2 = 2
                Case Else
                    nLeft2 = 0
            End Select
            ' The 2 or 0 from above becomes a digit count, 2 or 1, before the name is cut.
            If nLeft2 <> 0 Then
                nLeft2 = 2
            Else
                nLeft2 = 1
            End If
            nTank = CInt(Strings.Right(txt.Name, nLeft2))
            ' A name containing "Top" sets bTank, so the top reading is checked; Bottom names take
            ' the else path.
            If InStr(txt.Name, "Top") <> 0 Then
                bTank = True
            Else
                bTank = False
            End If

            ' The four sibling box names are rebuilt from nTank. Controls.Find searches the tank
            ' panel and its child controls, and taking element (0) needs each box to exist under
            ' that name.
            sFtTop = "m_txtDailyTankFtTop" & nTank
            sInchTop = "m_txtDailyTankInchTop" & nTank
            sFtBottom = "m_txtDailyTankFtBottom" & nTank
            sInchBottom = "m_txtDailyTankInchBottom" & nTank

            txtFtTop = CType(m_pnlDailyTanks.Controls.Find(sFtTop, True)(0), DevExpress.XtraEditors.TextEdit)

            txtInchTop = CType(m_pnlDailyTanks.Controls.Find(sInchTop, True)(0), DevExpress.XtraEditors.TextEdit)
            txtFtBottom = CType(m_pnlDailyTanks.Controls.Find(sFtBottom, True)(0), DevExpress.XtraEditors.TextEdit)
            txtInchBottom = CType(m_pnlDailyTanks.Controls.Find(sInchBottom, True)(0), DevExpress.XtraEditors.TextEdit)

            ' All four readings are converted every time, because the top and bottom comparison
            ' needs both sides whichever box was edited.
            prvConvertToPositiveDecimal(txtFtTop.Text, dFtTopDirect)
            prvConvertToPositiveDecimal(txtFtBottom.Text, dFtBottomDirect)
            prvConvertToPositiveDecimal(txtInchTop.Text, dInchTopDirect)
            prvConvertToPositiveDecimal(txtInchBottom.Text, dInchBottomDirect)

            ' sErrorMsg starts empty and is filled by whichever check fails first.
            sErrorMsg = ""
            If bTank Then
                ' Height is checked first, and only if it passes is top compared with bottom. On
                ' success, the feet and inch errors of the edited side are both cleared, so a fix
                ' in one box also clears a stale error on its partner. On failure, only the edited
                ' box gets the message.
                If prvValidateDailyTanksHeight(nTank, dFtTopDirect, dInchTopDirect, sErrorMsg) Then
                    m_dxErrorProvider.SetError(txtFtTop, Nothing)
                    m_dxErrorProvider.SetError(txtInchTop, Nothing)
                    If prvValidateDailyTankFieldsOnTank(bTank, dFtTopDirect, dInchTopDirect, _
                    dFtBottomDirect, dInchBottomDirect, sErrorMsg) Then
                        m_dxErrorProvider.SetError(txtFtTop, Nothing)
                        m_dxErrorProvider.SetError(txtInchTop, Nothing)
                    Else
                        m_dxErrorProvider.SetError(txt, sErrorMsg)
                    End If
                Else
                    m_dxErrorProvider.SetError(txt, sErrorMsg)
                End If
            Else
                ' The bottom reading goes through the same two checks, and success clears the
                ' bottom feet and inch pair.
                If prvValidateDailyTanksHeight(nTank, dFtBottomDirect, dInchBottomDirect, sErrorMsg) Then
                    m_dxErrorProvider.SetError(txtFtBottom, Nothing)
                    m_dxErrorProvider.SetError(txtInchBottom, Nothing)
                    If prvValidateDailyTankFieldsOnTank(bTank, dFtTopDirect, dInchTopDirect, _
                    dFtBottomDirect, dInchBottomDirect, sErrorMsg) Then
                        m_dxErrorProvider.SetError(txtFtBottom, Nothing)
                        m_dxErrorProvider.SetError(txtInchBottom, Nothing)
                    Else
                        m_dxErrorProvider.SetError(txt, sErrorMsg)
                    End If
                Else
                    m_dxErrorProvider.SetError(txt, sErrorMsg)
                End If
            End If
        End If

    End Sub

End Class
