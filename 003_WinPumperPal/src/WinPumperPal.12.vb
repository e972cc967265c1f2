' Holds the run-ticket, oil-meter and LACT parts of the daily entry form: each section is filled
' through a table adapter into the shared m_dsWinPumperPal dataset, edited through a
' BindingSource, and saved back with Update. Run-ticket gauges are stored as one "feet-inches"
' string that prvSetGaugeValues splits into two editors and prvGetGaugeValues joins back together.
' Selecting the run-ticket section loads that day's tickets and makes sure a meter row exists for
' the meter type in m_sOilMeterType; leaving it saves that meter row. While a ticket is being
' added, the m_bIsCrudOperOnRunTickets flag keeps selection changes from reloading the editors.
Imports WinPumperPal_DataAccessPkg

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Its Current item is the run ticket that every prvGet/Set/Format helper here reads or writes,
    ''' so moving its position changes which row those helpers affect.
    ''' </summary>
    Friend WithEvents m_bsDailyRunTicket As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Splits a stored gauge such as "12-6" into feet "12" and inches "6.0". Feet are copied
    ''' without checking, and anything after a second dash is ignored. A value with no dash, such as
    ''' "12", blanks both editors.
    ''' </summary>
    Private Sub prvSetGaugeValues(ByVal strGauge As String, ByVal txtGaugeFeet As DevExpress.XtraEditors.TextEdit, ByVal txtGaugeInch As DevExpress.XtraEditors.TextEdit)
        Dim aryOpenGauges() As String
        Dim dblGaugesInch As Double

        strGauge = strGauge.Trim
        aryOpenGauges = strGauge.Split("-")

        If aryOpenGauges.Length > 1 Then
            txtGaugeFeet.Text = aryOpenGauges(0)

            ' Inches that are not numeric, as in "12-x", leave the inch editor blank while the
            ' feet editor still gets "12".
            If IsNumeric(aryOpenGauges(1)) Then

                dblGaugesInch = Val(aryOpenGauges(1))

                txtGaugeInch.Text = Format(dblGaugesInch, "0.0")
            Else
                txtGaugeInch.Text = ""
            End If

        Else

            txtGaugeFeet.Text = ""
            txtGaugeInch.Text = ""

        End If


    End Sub

    ''' <summary>
    ''' Clears the four gauge editors first, so a gauge column that is null shows blank instead of
    ''' the previous ticket's value.
    ''' </summary>
    Private Sub prvSetGaugeValuesInRunTicket()
        Dim drCurrentDailyRunTicket As DSWinPumperPal.DailyRunTicketRow

        drCurrentDailyRunTicket = prvGetCurrentDailyRunTicketRow()

        If Not drCurrentDailyRunTicket Is Nothing Then

            prvClearGaugeValuesInRunTicket()

            If Not (drCurrentDailyRunTicket.IsOpenGaugeNull) Then

                prvSetGaugeValues(drCurrentDailyRunTicket.OpenGauge, m_txtRunTicketOpenGaugeFeet, m_txtRunTicketOpenGaugeInch)

            End If

            If Not (drCurrentDailyRunTicket.IsCloseGaugeNull) Then

                prvSetGaugeValues(drCurrentDailyRunTicket.CloseGauge, m_txtRunTicketCloseGaugeFeet, m_txtRunTicketCloseGaugeInch)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Reverses prvSetGaugeValues. For example, feet "12" and inches "6" give "12-6.0", and feet
    ''' "12.6" are rounded by the "0" format to "13". If either field is empty the result is "", and
    ''' if the inches are not numeric only the feet text is returned.
    ''' </summary>
    Private Function prvGetGaugeValues(ByVal strGaugeFeet As String, ByVal strGaugeInch As String) As String
        Dim strGauge As String
        Dim dblGauge As Double

        strGauge = ""

        If Not String.IsNullOrEmpty(strGaugeFeet) And Not String.IsNullOrEmpty(strGaugeInch) Then

            If IsNumeric(strGaugeFeet) Then
                dblGauge = Val(strGaugeFeet)

                strGaugeFeet = Format(dblGauge, "0")
            End If

            If IsNumeric(strGaugeInch) Then

                dblGauge = Val(strGaugeInch)

                strGaugeInch = Format(dblGauge, "0.0")

                strGauge = String.Format("{0}-{1}", strGaugeFeet, strGaugeInch)
            Else
                strGauge = strGaugeFeet
            End If

        End If

        Return strGauge

    End Function

    ''' <summary>
    ''' Writes the editor values back into the current ticket. A gauge whose feet or inches editor
    ''' is empty is stored as an empty string, not as null.
    ''' </summary>
    Private Sub prvFormatGaugeValuesInRunTicket()
        Dim drCurrentDailyRunTicket As DSWinPumperPal.DailyRunTicketRow

        drCurrentDailyRunTicket = prvGetCurrentDailyRunTicketRow()

        If Not drCurrentDailyRunTicket Is Nothing Then

            drCurrentDailyRunTicket.OpenGauge = prvGetGaugeValues(m_txtRunTicketOpenGaugeFeet.Text, m_txtRunTicketOpenGaugeInch.Text)
            drCurrentDailyRunTicket.CloseGauge = prvGetGaugeValues(m_txtRunTicketCloseGaugeFeet.Text, m_txtRunTicketCloseGaugeInch.Text)

        End If
    End Sub

    Private Sub prvClearGaugeValuesInRunTicket()
        m_txtRunTicketOpenGaugeFeet.Text = ""
        m_txtRunTicketOpenGaugeInch.Text = ""
        m_txtRunTicketCloseGaugeFeet.Text = ""
        m_txtRunTicketCloseGaugeInch.Text = ""
    End Sub
    ''' <summary>
    ''' Shows CURRENT when the ticket date equals the summary date and PREVIOUS otherwise;
    ''' prvAddDailyRunTicket sets the two dates equal, so new tickets start as CURRENT.
    ''' </summary>
    Private Sub prvSetActualTicketDateValuesInRunTicket()
        Dim drCurrentDailyRunTicket As DSWinPumperPal.DailyRunTicketRow

        drCurrentDailyRunTicket = prvGetCurrentDailyRunTicketRow()
        Try
            If Not (drCurrentDailyRunTicket Is Nothing) Then

                If (drCurrentDailyRunTicket.TicketDate = drCurrentDailyRunTicket._Date) Then
                    cboActualTicketDate.Text = "CURRENT"
                Else
                    cboActualTicketDate.Text = "PREVIOUS"
                End If

            End If
        Catch ex As Exception
            ErrMsg(ex, sApp)

        End Try

    End Sub

    Private Sub prvLoadDailyRunTicket(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        Dim daDailyRunTicket As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyRunTicketTableAdapter

        ' In Visual Basic, comparing a String with Nothing also matches "", so both null and empty
        ' property numbers skip the load.
        If (sPropertyNumber = Nothing) Then Exit Sub

        If bDB Then

            prvClearGaugeValuesInRunTicket()

            lblPurchNo.Text = ""

            daDailyRunTicket = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyRunTicketTableAdapter
            daDailyRunTicket.Connection.ConnectionString = sConnString

            ' The table is cleared before the fill so that only the tickets for this property and
            ' date remain, rather than being added to rows loaded earlier.
            m_dsWinPumperPal.DailyRunTicket.Clear()

            daDailyRunTicket.FillByPropertyNumberAndDate(m_dsWinPumperPal.DailyRunTicket, sPropertyNumber, dtmDate)

        End If


    End Sub
    ''' <summary>
    ''' Unlike the two-argument overload, this one has no guard for an empty property number; it
    ''' narrows the fill to one tank and ticket number through FillByID.
    ''' </summary>
    Private Sub prvLoadDailyRunTicket(ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByVal nTankNumber As Integer, ByVal strTicketNumber As String)
        Dim daDailyRunTicket As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyRunTicketTableAdapter

        If bDB Then

            prvClearGaugeValuesInRunTicket()

            lblPurchNo.Text = ""

            daDailyRunTicket = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyRunTicketTableAdapter
            daDailyRunTicket.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.DailyRunTicket.Clear()

            daDailyRunTicket.FillByID(m_dsWinPumperPal.DailyRunTicket, sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)

        End If


    End Sub
    ''' <summary>
    ''' Maps a ticket type code to its disposition category; for example "WD" gives "DRAWOFF", and
    ''' any unlisted code gives "".
    ''' </summary>
    Public Function prvLookupDispositionCode(ByVal sTicketType As String) As String
        Select Case sTicketType
            Case "SA", "TOF", "FTS", "LACTD"
                Return "OILRUN"
            Case "WD"
                Return "DRAWOFF"
            Case "OGD", "KKA", "TLO", "SP", "TON", "MO", "SH"
                Return "ADJUSTMENT"
            Case "RT", "CIO"
                Return "INFO"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' The row is first marked deleted and then saved through prvSaveDailyRunTicket. After that the
    ''' editors are cleared and refilled from whatever row the binding source now points to, so they
    ''' never keep values from the deleted ticket.
    ''' </summary>
    Private Sub prvDeleteDailyRunTicket()
        Dim drCurrentDailyRunTicket As DSWinPumperPal.DailyRunTicketRow

        drCurrentDailyRunTicket = prvGetCurrentDailyRunTicketRow()

        If Not drCurrentDailyRunTicket Is Nothing Then

            drCurrentDailyRunTicket.Delete()
            prvSaveDailyRunTicket()

            prvClearGaugeValuesInRunTicket()
            lblPurchNo.Text = ""

            prvSetGaugeValuesInRunTicket()
            prvSetActualTicketDateValuesInRunTicket()

        End If

    End Sub

    ''' <summary>
    ''' Returns Nothing when the binding source has no current item or its item is not a run-ticket
    ''' row; every caller in this file checks for Nothing before using the result.
    ''' </summary>
    Private Function prvGetCurrentDailyRunTicketRow() As DSWinPumperPal.DailyRunTicketRow
        Dim drCurrentDailyRunTicket As DSWinPumperPal.DailyRunTicketRow = Nothing

        Try

            drCurrentDailyRunTicket = CType(CType(m_bsDailyRunTicket.Current, System.Data.DataRowView).Row, DSWinPumperPal.DailyRunTicketRow)

        Catch ex As Exception
            drCurrentDailyRunTicket = Nothing
        End Try

        Return drCurrentDailyRunTicket

    End Function

    ''' <summary>
    ''' Counts matching rows in the database rather than in the loaded table. When the nullable
    ''' count comes back as Nothing, the comparison with 0 is Nothing and the If treats it as False,
    ''' so the method returns False; it also returns False whenever bDB is off.
    ''' </summary>
    Private Function prvCheckExistingRunTicketRow(ByVal sPropertyNumber As String,
                                            ByVal dtmDate As Date, ByVal nTankNumber As Integer, ByVal strTicketNumber As String) As Boolean

        Dim bExist As Boolean = False

        If bDB Then

            Dim daRunTicketRow As New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyRunTicketTableAdapter
            daRunTicketRow.Connection.ConnectionString = sConnString

            Dim nCount As Integer? = daRunTicketRow.CheckExistingRunTicket(sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)

            If (nCount > 0) Then

                bExist = True

            End If

        End If

        Return bExist

    End Function
    Private Sub prvAddDailyRunTicket()

        If bDB Then

            ' A new ticket copies its property number and date from the current daily summary row,
            ' so nothing is added when no summary row is selected.
            Dim drCurrentDailySummary As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()

            If Not drCurrentDailySummary Is Nothing Then

                ' Setting this flag makes prvRunTicketGrid_SelectionChanged ignore the position
                ' changes caused by AddNew, so it does not overwrite the blank editors with values
                ' read from the half-filled row.
                m_bIsCrudOperOnRunTickets = True

                m_bsDailyRunTicket.AddNew()
                ' Mono's BindingSource leaves Current where it was; the new row is the list's last one.
                m_bsDailyRunTicket.Position = m_bsDailyRunTicket.Count - 1
                Dim drCurrentDailyRunTicket As DSWinPumperPal.DailyRunTicketRow = CType(CType(m_bsDailyRunTicket.Current, System.Data.DataRowView).Row, DSWinPumperPal.DailyRunTicketRow)

                drCurrentDailyRunTicket.PropertyNumber = drCurrentDailySummary.PropertyNumber
                drCurrentDailyRunTicket._Date = drCurrentDailySummary._Date
                ' Setting TicketDate equal to _Date is what makes
                ' prvSetActualTicketDateValuesInRunTicket show CURRENT for this ticket later.
                drCurrentDailyRunTicket.TicketDate = drCurrentDailySummary._Date
                ' These defaults agree with prvLookupDispositionCode, which maps "SA" to "OILRUN".
                drCurrentDailyRunTicket.DispositionCode = "OILRUN"
                drCurrentDailyRunTicket.TicketType = "SA" 'OILRUNRC = SALES)


                prvClearGaugeValuesInRunTicket()

                lblPurchNo.Text = ""

                cboActualTicketDate.Text = "CURRENT"
                cboTicketType.Text = "OIL SALES"

                FilterTicketTypeLookup("")

                ' Focus goes to the first field the user has to fill in: the transporter when oil
                ' runs require one, otherwise the tank number.
                If bOilRunRequireTransporter Then
                    cboTransporter.Focus()
                Else
                    cboRunTicketTankNumber.Focus()
                End If

                prvHighlightRequiredForRunTicket("SA")


                Me.gvRunTicket.ResetCursor()

                m_bIsCrudOperOnRunTickets = False

            End If

        End If

    End Sub

    ''' <summary>
    ''' Clears only the in-memory LACT rows; nothing is deleted from the database.
    ''' </summary>
    Private Sub prvClearDailyLact()
        m_dsWinPumperPal.DailyLACT.Clear()
    End Sub
    ''' <summary>
    ''' Loads the day's tickets for m_sPropertyNumber and m_dtmDate, then refreshes the
    ''' required-field highlights and editors. The meter row, however, is keyed by the summary row's
    ''' property and date, using tank 0 and an empty ticket number.
    ''' </summary>
    Private Sub prvDailyRunTicketSelected()

        If bDB Then

            prvLoadDailyRunTicket(m_sPropertyNumber, m_dtmDate)


            prvHighlightRequiredForRunTicket(MNStr(cboTicketType.EditValue))
            prvRunTicketGrid_SelectionChanged()


            Dim drCurrentDailySummary As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()

            If Not drCurrentDailySummary Is Nothing Then

                ' For meter types other than "LACT" and "OILMTR", no meter row is created or
                ' loaded.
                Select Case m_sOilMeterType

                    Case "LACT"

                        ' An existing row is loaded; otherwise a new one is created in memory, and
                        ' it reaches the database only when prvDailyRunTicketDeselected saves it.
                        If Not prvCheckExistingLACTRow(drCurrentDailySummary.PropertyNumber, drCurrentDailySummary._Date, 0, "") Then

                            prvAddDailyLACT(drCurrentDailySummary.PropertyNumber, drCurrentDailySummary._Date, 0, "", drCurrentDailySummary._Date)

                        Else
                            prvLoadDailyLACT(drCurrentDailySummary.PropertyNumber, drCurrentDailySummary._Date, 0, "")
                        End If

                    Case "OILMTR"

                        If Not prvCheckExistingOilMeterRow(drCurrentDailySummary.PropertyNumber, drCurrentDailySummary._Date, 0, "") Then

                            prvAddDailyOilMeter(drCurrentDailySummary.PropertyNumber, drCurrentDailySummary._Date, 0, "", drCurrentDailySummary._Date)

                        Else
                            prvLoadDailyOilMeter(drCurrentDailySummary.PropertyNumber, drCurrentDailySummary._Date, 0, "")

                        End If
                End Select


            End If

        End If

        ' The selected flag is set even when bDB is off and nothing was loaded.
        m_bIsDailyRunTicketSelected = True
    End Sub
    Private Sub prvDailyRunTicketDeselected()

        Dim sOilMeterType As String

        ' The flag is cleared before the save, and the meter type read here has to match the one
        ' used when the section was selected, or the row added then is not saved.
        m_bIsDailyRunTicketSelected = False


        sOilMeterType = m_sOilMeterType

        Select Case sOilMeterType

            Case "LACT"
                prvSaveDailyLACT()

            Case "OILMTR"
                prvSaveDailyOilMeter()

        End Select

    End Sub

    Private Sub prvRunTicketGrid_SelectionChanged()


        ' Skipped while prvAddDailyRunTicket is running, because the row it is filling in is not
        ' complete yet.
        If Not m_bIsCrudOperOnRunTickets Then

            Dim drCurrentDailyRunTicket As DSWinPumperPal.DailyRunTicketRow

            drCurrentDailyRunTicket = prvGetCurrentDailyRunTicketRow()

            If Not drCurrentDailyRunTicket Is Nothing Then

                prvSetGaugeValuesInRunTicket()
                prvSetActualTicketDateValuesInRunTicket()

            End If

        End If

    End Sub
    Private Sub prvLoadDailyOilMeter(ByVal sPropertyNumber As String, ByVal dtmDate As Date)

        If bDB Then

            Dim daDailyOilMeter As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOilMeterTableAdapter

            daDailyOilMeter = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOilMeterTableAdapter
            daDailyOilMeter.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.DailyOilMeter.Clear()

            daDailyOilMeter.FillByPropertyNumberAndDate(m_dsWinPumperPal.DailyOilMeter, sPropertyNumber, dtmDate)

        End If


    End Sub
    ''' <summary>
    ''' After the fill, prvSetPreviousMeterReadingToDailyOilMeter is called with the same key; the
    ''' two-argument overload does not call it.
    ''' </summary>
    Private Sub prvLoadDailyOilMeter(ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByVal nTankNumber As Integer, ByVal strTicketNumber As String)

        If bDB Then

            Dim daDailyOilMeter As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOilMeterTableAdapter

            daDailyOilMeter = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOilMeterTableAdapter
            daDailyOilMeter.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.DailyOilMeter.Clear()

            daDailyOilMeter.FillByID(m_dsWinPumperPal.DailyOilMeter, sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)

            prvSetPreviousMeterReadingToDailyOilMeter(sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)

        End If


    End Sub
    ''' <summary>
    ''' Only rows that are in the middle of an edit have a Proposed version, so a row whose edit has
    ''' already been ended counts as unchanged here. The method returns True at the first column
    ''' whose current and proposed values differ, and False otherwise.
    ''' </summary>
    Private Function prvCheckForChangesDailyOilMeter() As Boolean
        Dim bModif As Boolean = False
        Dim colCurrent As DataColumn
        Dim drCurrent As DataRow
        For i As Integer = 0 To m_dsWinPumperPal.DailyOilMeter.Rows.Count - 1
            drCurrent = m_dsWinPumperPal.DailyOilMeter.Rows(i)
            If drCurrent.HasVersion(DataRowVersion.Proposed) Then
                For Each colCurrent In m_dsWinPumperPal.DailyOilMeter.Columns
                    If Object.Equals(drCurrent(colCurrent, DataRowVersion.Current), drCurrent(colCurrent, DataRowVersion.Proposed)) Then
                        bModif = False
                    Else
                        bModif = True
                        Return bModif
                    End If
                Next
            Else
                bModif = False
            End If
        Next
        Return bModif
    End Function
    Private Sub prvSaveDailyOilMeter()
        If bDB Then

            Dim daDailyOilMeter As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOilMeterTableAdapter

            ' EndEdit commits any pending edit in the editors into the row, so that Update sees
            ' the changes.
            If m_bsDailyOilMeter.Current Is Nothing Then Exit Sub

            m_bsDailyOilMeter.EndEdit()


            ' The save is skipped when Bbls is null or negative, and any other pending changes in
            ' the table stay unsaved as well. Because And does not short-circuit, MNDbl is still
            ' called on a null Bbls.
            If Not IsDBNull(m_bsDailyOilMeter.Current("Bbls")) And MNDbl(m_bsDailyOilMeter.Current("Bbls")) >= 0 Then


                daDailyOilMeter = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOilMeterTableAdapter
                daDailyOilMeter.Connection.ConnectionString = sConnString

                ' Update sends every pending change in the DailyOilMeter table to the database,
                ' not just the current row.
                daDailyOilMeter.Update(m_dsWinPumperPal.DailyOilMeter)

            End If

        End If
    End Sub
    Private Sub prvDeleteDailyOilMeter()

        Dim drCurrentDailyOilMeter As DSWinPumperPal.DailyOilMeterRow

        drCurrentDailyOilMeter = prvGetCurrentDailyOilMeterRow()

        If Not drCurrentDailyOilMeter Is Nothing Then

            ' Without a database connection the row stays in the table marked as deleted; when
            ' there is one, only that row is passed to Update.
            drCurrentDailyOilMeter.Delete()

            If bDB Then
                Dim daDailyOilMeter As New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOilMeterTableAdapter
                daDailyOilMeter.Connection.ConnectionString = sConnString
                daDailyOilMeter.Update(drCurrentDailyOilMeter)
            End If

        End If

    End Sub
    Private Function prvGetCurrentDailyOilMeterRow() As DSWinPumperPal.DailyOilMeterRow
        Dim drCurrentDailyOilMeter As DSWinPumperPal.DailyOilMeterRow = Nothing

        Try

            drCurrentDailyOilMeter = CType(CType(m_bsDailyOilMeter.Current, System.Data.DataRowView).Row, DSWinPumperPal.DailyOilMeterRow)

        Catch ex As Exception
            drCurrentDailyOilMeter = Nothing
        End Try

        Return drCurrentDailyOilMeter

    End Function
    ''' <summary>
    ''' Fills a separate, temporary table, so the row returned is not part of m_dsWinPumperPal, and
    ''' it is always looked up with tank 0 and an empty ticket number. When the query returns
    ''' several rows, only the first is used; when it returns none, the result is Nothing.
    ''' </summary>
    Private Function prvGetPreviousDailyOilMeterRow(ByVal sPropertyNumber As String, ByVal dtmDate As Date) As DSWinPumperPal.DailyOilMeterRow

        Dim drPrevDailyOilMeter As DSWinPumperPal.DailyOilMeterRow = Nothing

        Dim tblPrevDailyOilMeter = New DSWinPumperPal.DailyOilMeterDataTable
        Dim daPrevDailyOilMeter = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOilMeterTableAdapter
        daPrevDailyOilMeter.Connection.ConnectionString = sConnString


        daPrevDailyOilMeter.FillPreviousByID(tblPrevDailyOilMeter, sPropertyNumber, dtmDate, 0, "")

        If tblPrevDailyOilMeter.Rows.Count > 0 Then
            drPrevDailyOilMeter = tblPrevDailyOilMeter.Rows(0)
        Else
            drPrevDailyOilMeter = Nothing
        End If

        Return drPrevDailyOilMeter

    End Function
    ''' <summary>
    ''' The function has no As clause, so its return type is Object and callers receive a boxed
    ''' Boolean. A null count is treated as False, in the same way as in
    ''' prvCheckExistingRunTicketRow.
    ''' </summary>
    Private Function prvCheckExistingOilMeterRow(ByVal sPropertyNumber As String,
                                        ByVal dtmDate As Date, ByVal nTankNumber As Integer, ByVal strTicketNumber As String)
        Dim bExist As Boolean = False
        If bDB Then

            Dim daDailyOilMeter As New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyOilMeterTableAdapter
            daDailyOilMeter.Connection.ConnectionString = sConnString

            Dim nCount As Integer? = daDailyOilMeter.CheckExistingDailyOilMeter(sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)

            If (nCount > 0) Then

                bExist = True

            End If

        End If

        Return bExist

    End Function
    Private Sub prvAddDailyOilMeter(ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByVal nTankNumber As Integer, ByVal strTicketNumber As String, ByVal dtTicketDate As Date)


        If bDB Then

            ' Clearing the table first leaves the new row as the only one, so it becomes the
            ' binding source's current row and the only row the next Update inserts.
            m_dsWinPumperPal.DailyOilMeter.Clear()

            Dim drDailyOilMeter As DSWinPumperPal.DailyOilMeterRow

            drDailyOilMeter = m_dsWinPumperPal.DailyOilMeter.NewDailyOilMeterRow()
            drDailyOilMeter.PropertyNumber = sPropertyNumber
            drDailyOilMeter._Date = dtmDate
            drDailyOilMeter.TankNumber = nTankNumber
            drDailyOilMeter.TicketNumber = strTicketNumber
            drDailyOilMeter.TicketDate = dtTicketDate
            ' Ticket type "0" and disposition "OILMTR" mark this as a meter row rather than a run
            ' ticket.
            drDailyOilMeter.TicketType = "0"
            drDailyOilMeter.DispositionCode = "OILMTR"

            m_dsWinPumperPal.DailyOilMeter.AddDailyOilMeterRow(drDailyOilMeter)

            prvSetPreviousMeterReadingToDailyOilMeter(sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)

        End If

    End Sub
    ''' <summary>
    ''' Barrels can only be typed in by hand when the odometer box is unchecked; when it is checked,
    ''' the barrels field is disabled.
    ''' </summary>
    Public Sub prvEnableDailyOilMeterControls()
        txtMeterReading.Enabled = True
        txtMeterFactor.Enabled = True
        If (chkDailyOilMeterUseOdometer.Checked) Then
            txtMeterBbls.Enabled = False
        Else
            txtMeterBbls.Enabled = True
        End If
    End Sub
    Private Sub prvLoadDailyLACT(ByVal sPropertyNumber As String, ByVal dtmDate As Date)

        If bDB Then

            Dim daDailyLact As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyLACTTableAdapter

            daDailyLact = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyLACTTableAdapter
            daDailyLact.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.DailyLACT.Clear()

            daDailyLact.FillByPropertyNumberAndDate(m_dsWinPumperPal.DailyLACT, sPropertyNumber, dtmDate)

        End If

    End Sub
    ''' <summary>
    ''' Works like the oil-meter FillByID overload: it clears the LACT table, fills it for one key,
    ''' then sets the previous meter reading for that key.
    ''' </summary>
    Private Sub prvLoadDailyLACT(ByVal sPropertyNumber As String, ByVal dtmDate As Date, ByVal nTankNumber As Integer, ByVal strTicketNumber As String)

        If bDB Then

            Dim daDailyLact As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyLACTTableAdapter

            daDailyLact = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyLACTTableAdapter
            daDailyLact.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.DailyLACT.Clear()

            daDailyLact.FillByID(m_dsWinPumperPal.DailyLACT, sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)

            prvSetPreviousMeterReadingToDailyLACT(sPropertyNumber, dtmDate, nTankNumber, strTicketNumber)

        End If

    End Sub
    ''' <summary>
    ''' Works the same way as prvCheckForChangesDailyOilMeter: only rows in mid-edit are compared,
    ''' and the first differing column returns True.
    ''' </summary>
    Private Function prvCheckForChangesDailyLACT() As Boolean
        Dim bModif As Boolean = False
        Dim colCurrent As DataColumn
        Dim drCurrent As DataRow
        For i As Integer = 0 To m_dsWinPumperPal.DailyLACT.Rows.Count - 1
            drCurrent = m_dsWinPumperPal.DailyLACT.Rows(i)
            If drCurrent.HasVersion(DataRowVersion.Proposed) Then
                For Each colCurrent In m_dsWinPumperPal.DailyLACT.Columns
                    If Object.Equals(drCurrent(colCurrent, DataRowVersion.Current), drCurrent(colCurrent, DataRowVersion.Proposed)) Then
                        bModif = False
                    Else
                        bModif = True
                        Return bModif
                    End If
                Next
            Else
                bModif = False
            End If
        Next
        Return bModif
    End Function
    Private Sub prvSaveDailyLACT()
        If bDB Then

            Dim daDailyLact As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyLACTTableAdapter

            If m_bsDailyLACT.Current Is Nothing Then Exit Sub

            m_bsDailyLACT.EndEdit()


            ' Follows the oil-meter rule: when Bbls is null or negative nothing is saved, and
            ' otherwise the whole LACT table is sent to Update.
            If Not IsDBNull(m_bsDailyLACT.Current("Bbls")) And MNDbl(m_bsDailyLACT.Current("Bbls")) >= 0 Then

                daDailyLact = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyLACTTableAdapter
                daDailyLact.Connection.ConnectionString = sConnString

                daDailyLact.Update(m_dsWinPumperPal.DailyLACT)

            End If

        End If
    End Sub
    ''' <summary>
    ''' Marks the current LACT row as deleted and saves only that row; without a database connection
    ''' the deletion stays in memory.
    ''' </summary>
    Private Sub prvDeleteDailyLACT()
        Dim drCurrentDailyLact As DSWinPumperPal.DailyLACTRow

        drCurrentDailyLact = prvGetCurrentDailyLACTRow()

        If Not drCurrentDailyLact Is Nothing Then

            drCurrentDailyLact.Delete()

            If bDB Then
                Dim daDailyLact As New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyLACTTableAdapter
                daDailyLact.Connection.ConnectionString = sConnString
                daDailyLact.Update(drCurrentDailyLact)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns Nothing when the LACT binding source has no current item or the item cannot be cast
    ''' to a LACT row.
    ''' </summary>
    Private Function prvGetCurrentDailyLACTRow() As DSWinPumperPal.DailyLACTRow
        Dim drCurrentDailyLACT As DSWinPumperPal.DailyLACTRow = Nothing

        Try

            drCurrentDailyLACT = CType(CType(m_bsDailyLACT.Current, System.Data.DataRowView).Row, DSWinPumperPal.DailyLACTRow)

        Catch ex As Exception
            drCurrentDailyLACT = Nothing
        End Try

        Return drCurrentDailyLACT

    End Function

End Class
