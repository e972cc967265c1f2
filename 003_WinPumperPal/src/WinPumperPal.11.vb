' Validates, prices and saves the daily run ticket that is current on the main form, and loads and
' filters the lookup lists behind its ticket-type choices. prvValidateRunTicket checks the current
' DailyRunTicket row and marks each bad input on m_dxErrorProvider. It also fills in the
' disposition code, ticket date and gauges, and works out barrels from tank gauges with optional
' temperature and BS&W correction. prvSaveDailyRunTicket then commits the binding edits, writes
' the whole table through a table adapter and can copy the closing gauge into the daily summary
' row. Every database step runs only when bDB is set and uses sConnString.
' m_bIsCrudOperOnRunTickets is raised around EndEdit and Update calls so other handlers on the
' form can tell a save is in progress.
Imports WinPumperPal.OilVolCorrFactor
Imports System.Data.SqlServerCe
Imports WinPumperPal_DataAccessPkg

Partial Public Class WinPumperPal
    Inherits Form

    Public Function prvValidateRunTicket() As Boolean
        Dim bOk As Boolean
        Dim iTankNum As Integer
        Dim dblBbls As Double
        Dim sDispositionCode As String = ""
        ' bOk works as an error flag: it starts False, every failed check sets it True, and the
        ' function returns its opposite, so True comes back only when no check failed.
        bOk = False
        Dim sTicketNum As String
        Dim sTransporter As String = ""

        Dim sTicketType As String

        ' Clears the markers left by an earlier pass first, so only the errors found in this pass
        ' stay on screen.
        m_dxErrorProvider.SetError(txtTicketNoRunTicket, Nothing)
        m_dxErrorProvider.SetError(m_txtRunTicketOpenGaugeFeet, Nothing)
        m_dxErrorProvider.SetError(m_txtRunTicketOpenGaugeInch, Nothing)
        m_dxErrorProvider.SetError(m_txtRunTicketCloseGaugeFeet, Nothing)
        m_dxErrorProvider.SetError(m_txtRunTicketCloseGaugeInch, Nothing)
        m_dxErrorProvider.SetError(txtBblsOil, Nothing)
        m_dxErrorProvider.SetError(txtBSaw, Nothing)
        m_dxErrorProvider.SetError(txtObservedGrav, Nothing)
        m_dxErrorProvider.SetError(txtObservedTemp, Nothing)
        m_dxErrorProvider.SetError(txtOpenTemp, Nothing)
        m_dxErrorProvider.SetError(txtCloseTemp, Nothing)
        m_dxErrorProvider.SetError(cboRunTicketTankNumber, Nothing)
        m_dxErrorProvider.SetError(cboActualTicketDate, Nothing)
        m_dxErrorProvider.SetError(dtpTicketTime, Nothing)
        m_dxErrorProvider.SetError(cboTransporter, Nothing)
        m_dxErrorProvider.SetError(txtOpenReading, Nothing)
        m_dxErrorProvider.SetError(txtCloseReading, Nothing)
        m_dxErrorProvider.SetError(txtTktMtrFactor, Nothing)

        Dim drCurr As DSWinPumperPal.DailyRunTicketRow = Nothing

        ' With no current row there is nothing to check, so the function returns False and no
        ' error marker is set.
        drCurr = prvGetCurrentDailyRunTicketRow()
        If IsNothing(drCurr) Then
            Return False
        End If

        Dim sOpenGauge As String
        Dim sCloseGauge As String
        Dim dblOpenGaugeBbls As Double
        Dim dblCloseGaugeBbls As Double
        Dim dblOpenTemp As Double
        Dim dblCloseTemp As Double
        Dim dblBsAndW As Double
        Dim dblTempAdjustmentFactor As Double
        Dim dblObservedApiGrav As Double
        Dim dblObservedTemp As Double

        ' The feet and inch boxes are joined into one gauge string each, stored on the row later
        ' and used for the barrel calculation.
        sOpenGauge = prvGetGaugeValues(m_txtRunTicketOpenGaugeFeet.Text, m_txtRunTicketOpenGaugeInch.Text)
        sCloseGauge = prvGetGaugeValues(m_txtRunTicketCloseGaugeFeet.Text, m_txtRunTicketCloseGaugeInch.Text)

        sTicketType = Util.MNStr(drCurr.Item("TicketType")).Trim()

        ' A missing ticket type stops validation at once with a message box, unlike the checks
        ' below, which only mark the field and carry on so that all errors show together.
        If sTicketType.Length = 0 Then
            Msg2.ErrMsg("Ticket Type is required for Run Tickets", sApp)
            Return False
        End If

        ' The disposition code is derived from the ticket type and written back to the row; both
        ' Select blocks below branch on it.
        sDispositionCode = prvLookupDispositionCode(drCurr.Item("TicketType"))
        drCurr.DispositionCode = sDispositionCode

        ' When the tank is null, iTankNum stays 0 and is still passed to the barrel calculation
        ' below.
        If IsDBNull(drCurr.Item("TankNumber")) Then
            m_dxErrorProvider.SetError(cboRunTicketTankNumber, "Tank No is required for Run Tickets")
            bOk = True
        Else
            iTankNum = drCurr.TankNumber
        End If

        sTicketNum = Util.MNStr(drCurr.Item("TicketNumber"))

        If sTicketNum.Trim.Length = 0 Then
            m_dxErrorProvider.SetError(txtTicketNoRunTicket, "Ticket No is required for Run Tickets")
            bOk = True
        End If

        ' The transporter is only required when the bOilRunRequireTransporter setting is on, and
        ' TOF tickets are exempt even then.
        Select Case sDispositionCode
            Case "OILRUN", "INFO"


                If bOilRunRequireTransporter Then
                    If sTicketType <> "TOF" Then
                        sTransporter = Util.MNStr(drCurr.Item("TransporterNumber")).Trim()
                        If Util.IsNothing3(sTransporter) Then
                            m_dxErrorProvider.SetError(cboTransporter, "Transporter is required for Run Tickets")
                            bOk = True
                        End If
                    End If
                End If
            Case Else
        End Select

        Select Case sDispositionCode
            Case "OILRUN"
                ' If the date combo reads CURRENT, TicketDate equals the report Date; any other
                ' choice sets it one day earlier than Date.
                If cboActualTicketDate.Text = "CURRENT" Then
                    drCurr("TicketDate") = drCurr("Date")
                Else
                    drCurr("TicketDate") = DateAdd(DateInterval.Day, -1, CDate(drCurr("Date")))
                End If

                ' The checks depend on the ticket type: SA and FTS detail checks run only under
                ' bOilRunRequireDetails, while LACTD checks always run, and other types get none.
                Select Case drCurr.Item("TicketType")

                    Case "SA", "FTS"

                        If bOilRunRequireDetails Then

                            If Not IsNumeric(drCurr.Item("Bsaw")) Then
                                m_dxErrorProvider.SetError(txtBSaw, "Bs&w required")
                                bOk = True
                            Else
                                dblBsAndW = Util.MNDbl(drCurr.Item("Bsaw"))
                                ' BS&W blocks the save above 10 and only warns above 1; for
                                ' example 12 is an error, 5 shows the warning but still passes,
                                ' and 0.8 passes quietly.
                                If dblBsAndW > 10 Then
                                    ' anything past 10% is an error. This is like an overlock in dispatcher
                                    m_dxErrorProvider.SetError(txtBSaw, "Bs&w can not exceed 10%, check to make sure value on ticket is not in 10th's of a percent")
                                    bOk = True
                                ElseIf dblBsAndW > 1 Then
                                    ' this is like a warning in dispatcher, the report can still save
                                    Msg2.InfoMsg("Bs&w should not exceed 1%, check to make sure value on ticket is not in 10th's of a percent. This is just a warning. Report can still be sent.", sApp)
                                Else

                                End If
                            End If

                            If Not IsNumeric(drCurr.Item("ObsGravity")) Then
                                m_dxErrorProvider.SetError(txtObservedGrav, "Observed gravity is required")
                                bOk = True
                            Else

                                ' The Is clauses make the allowed range 10 to 80 inclusive, so 9.5
                                ' or 80.1 is marked and exactly 10 or 80 passes.
                                Select Case drCurr.Item("ObsGravity")
                                    Case Is > 80, Is < 10
                                        m_dxErrorProvider.SetError(txtObservedGrav, "Observed gravity should be between 10 and 80 degrees API")
                                        bOk = True
                                End Select
                            End If

                            If Not IsNumeric(drCurr.Item("ObsTemperature")) Then
                                m_dxErrorProvider.SetError(txtObservedTemp, "Observed temperature is required")
                                bOk = True
                            Else

                                ' Observed, opening and closing temperatures all share the 10 to
                                ' 150 inclusive range.
                                Select Case drCurr.Item("ObsTemperature")
                                    Case Is < 10, Is > 150
                                        m_dxErrorProvider.SetError(txtObservedTemp, "Observed temperature should be between 10 and 150 degrees Fahrenheit")
                                        bOk = True
                                End Select
                            End If

                            If Not IsNumeric(drCurr.Item("OpenTemperature")) Then
                                m_dxErrorProvider.SetError(txtOpenTemp, "Opening temperature is required")
                                bOk = True
                            Else

                                Select Case drCurr.Item("OpenTemperature")
                                    Case Is < 10, Is > 150
                                        m_dxErrorProvider.SetError(txtOpenTemp, "Opening temperature should be between 10 and 150 degrees Fahrenheit")
                                        bOk = True
                                End Select
                            End If

                            If Not IsNumeric(drCurr.Item("CloseTemperature")) Then
                                m_dxErrorProvider.SetError(txtCloseTemp, "Closing temperature is required")
                                bOk = True
                            Else

                                Select Case drCurr.Item("CloseTemperature")
                                    Case Is < 10, Is > 150
                                        m_dxErrorProvider.SetError(txtCloseTemp, "Closing temperature should be between 10 and 150 degrees Fahrenheit")
                                        bOk = True
                                End Select
                            End If

                            ' Ticket time must parse as a date or time value for the check to
                            ' pass.
                            If Not IsDate(drCurr.Item("TicketTime")) Then
                                m_dxErrorProvider.SetError(dtpTicketTime, "Ticket time is required")
                                bOk = True
                            End If
                        End If

                    ' LACTD tickets always need a time, numeric barrels and BS&W, with a stricter
                    ' limit: above 4 is an error, above 1 up to 4 only warns.
                    Case "LACTD"


                        If Not IsDate(drCurr.Item("TicketTime")) Then
                            m_dxErrorProvider.SetError(dtpTicketTime, "Ticket time is required")
                            bOk = True
                        End If

                        If Not IsNumeric(drCurr.Item("Bbls")) Then

                            m_dxErrorProvider.SetError(txtBblsOil, "Ticket Bbls is required")
                            bOk = True
                        End If

                        If Not IsNumeric(drCurr.Item("Bsaw")) Then
                            m_dxErrorProvider.SetError(txtBSaw, "Bs&w required")
                            bOk = True
                        Else
                            dblBsAndW = Util.MNDbl(drCurr.Item("Bsaw"))
                            If dblBsAndW > 4 Then
                                ' anything past 4% is an error. This is like an overlock in dispatcher
                                m_dxErrorProvider.SetError(txtBSaw, "Bs&w can not exceed 4%, check to make sure value on ticket is not in 10th's of a percent")
                                bOk = True
                            ElseIf dblBsAndW > 1 Then
                                ' this is like a warning in dispatcher, the report can still save
                                Msg2.InfoMsg("Bs&w should not exceed 1%, check to make sure value on ticket is not in 10th's of a percent. This is just a warning. Report can still be sent.", sApp)
                            Else

                            End If
                        End If

                    Case Else

                End Select
            Case "DRAWOFF", "ADJUSTMENT"
                ' Drawoff and adjustment tickets get no extra checks; only the row Date is shown
                ' in the ticket date box.
                txtTicketDate.Text = drCurr.Item("Date")
            ' INFO reaches this branch because the OILRUN case above does not list it; it sets
            ' TicketDate the same way and requires a ticket time.
            Case "INFO"

                If cboActualTicketDate.Text = "CURRENT" Then
                    drCurr("TicketDate") = drCurr("Date")
                Else
                    drCurr("TicketDate") = DateAdd(DateInterval.Day, -1, CDate(drCurr("Date")))
                End If

                If Not IsDate(drCurr.Item("TicketTime")) Then
                    m_dxErrorProvider.SetError(dtpTicketTime, "Ticket time is required")
                    bOk = True
                End If
            Case Else

        End Select

        ' The gauge strings are stored on the row whether or not any check above failed.
        drCurr.OpenGauge = sOpenGauge
        drCurr.CloseGauge = sCloseGauge

        '***********************************************************************************
        ' determine Bbls for this run ticket
        '***********************************************************************************
        Select Case sTicketType
            Case "SA", "FTS"

                ' The outcome goes to the shared bResult and its text to sMsg, which is shown
                ' below when bResult is False.
                bResult = prvCalcOilRunOrWaterHaul(iTankNum, sTicketType, sOpenGauge, sCloseGauge, dblBbls, sMsg)

                ' Temperature correction needs both settings on; the average tank temperature is
                ' the mean of opening and closing, for example 60 and 70 give 65.
                If bOilRunCalcBbls And bOilRunCalcBblsWithAdj Then
                    dblOpenTemp = Util.cDbl2(txtOpenTemp.Text)
                    dblCloseTemp = Util.cDbl2(txtCloseTemp.Text)
                    dblObservedApiGrav = Util.cDbl2(txtObservedGrav.Text)
                    dblObservedTemp = Util.cDbl2(txtObservedTemp.Text)
                    dblBsAndW = Util.cDbl2(txtBSaw.Text)

                    ' Correction is skipped unless all four readings are above zero.
                    If dblOpenTemp > 0 And dblCloseTemp > 0 And dblObservedApiGrav > 0 And dblObservedTemp > 0 Then
                        Dim dblAveTemp As Double
                        Dim blkVcf As Double
                        Dim dblCorrectedGrav As Double
                        dblAveTemp = (dblOpenTemp + dblCloseTemp) / 2
                        blkVcf = OilVolCorrFactor.c(dblObservedApiGrav, dblObservedTemp, dblAveTemp, dblCorrectedGrav)
                        ' A factor of -1 marks inputs out of range; the user is told and the
                        ' barrels stay uncorrected, since the reset factor of 1 is never applied.
                        If blkVcf = -1 Then
                            Msg2.ErrMsg("An oil run detail is out of range. Can not calculate temperature adjustment.", "")
                            blkVcf = 1
                        Else
                            dblBbls = dblBbls * blkVcf
                        End If

                    End If

                    ' The BS&W deduction runs even when temperature correction was skipped, as
                    ' long as the BS&W box is not blank; for example 100 barrels at 0.5 become
                    ' 99.5.
                    If Not Util.IsNothing2(txtBSaw.Text) Then
                        dblBbls = dblBbls * (1 - (dblBsAndW / 100))
                    End If

                End If

            ' These types use the raw gauge calculation with no temperature or BS&W adjustment.
            Case "TON", "WD", "OGD", "KKA", "SP", "TLO", "TOF", "MO", "SH"
                bResult = prvCalcOilRunOrWaterHaul(iTankNum, sTicketType, sOpenGauge, sCloseGauge, dblBbls, sMsg)
            ' Unlisted ticket types skip the calculation, so bResult is forced True and no message
            ' is shown.
            Case Else
                ' default to true and any action is handled eleewhere
                bResult = True
        End Select

        If bResult = False Then
            Msg2.ErrMsg(sMsg, sApp)
            bOk = True
        End If

        Select Case sTicketType
            Case "SA", "FTS"
                If bOilRunCalcBbls Then
                    ' Barrels are shown to one decimal, so 99.46 becomes 99.5.
                    txtBblsOil.Text = Format(dblBbls, "0.0")
                End If
                ' This checks the row's Bbls value, which the text formatted into the box sets.
                If IsDBNull(drCurr.Item("Bbls")) Then
                    Msg2.ErrMsg("Bbls is required for Run Tickets", sApp)
                    bOk = True
                End If
            Case "TON", "WD", "OGD", "KKA", "SP", "TLO", "TOF", "MO", "SH"
                txtBblsOil.Text = Format(dblBbls, "0.0")
            Case Else
        End Select


        ' The function returns False if any check above failed and True otherwise.
        If bOk Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Saves the run ticket table and can then copy the ticket's closing gauge into the current
    ''' daily summary row; it does nothing when bDB is off.
    ''' </summary>
    Private Sub prvSaveDailyRunTicket()
        Dim sbuff As String
        If bDB Then

            m_bIsCrudOperOnRunTickets = True
            Try
                Dim dta As WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyRunTicketTableAdapter

                dta = New WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters.DailyRunTicketTableAdapter
                dta.Connection.ConnectionString = sConnString

                ' EndEdit pushes pending edits from the bound controls into the row before the
                ' gauges are formatted and written, otherwise the latest typing would be lost.
                m_bsDailyRunTicket.EndEdit()

                prvFormatGaugeValuesInRunTicket()

                ' Update writes every added, changed or deleted row of the DailyRunTicket table,
                ' not only the current ticket.
                dta.Update(m_dsWinPumperPal.DailyRunTicket)

                m_bIsCrudOperOnRunTickets = False

                Dim drRunTicket As DSWinPumperPal.DailyRunTicketRow
                ' update gauge value in tanks

                drRunTicket = Nothing
                ' The current row is read again after the write; if there is none the gauge
                ' transfer is skipped.
                drRunTicket = prvGetCurrentDailyRunTicketRow()
                If drRunTicket Is Nothing Then
                    Return

                End If

                Dim iTank As Integer
                Dim sCloseGauge As String
                Dim sTicketType As String
                Dim drDailySummary As DSWinPumperPal.DailyRow

                iTank = Util.MNInt(drRunTicket.Item("TankNumber"))
                sCloseGauge = Util.MNStr(drRunTicket.Item("CloseGauge")).Trim
                sTicketType = Util.MNStr(drRunTicket.Item("TicketType")).Trim

                ' Only SA tickets with a closing gauge offer the transfer, and the question
                ' defaults to No.
                If sCloseGauge.Length > 0 Then
                    Select Case sTicketType
                        Case "SA"

                            r = Msg2.YesNoQuestionMsg("Want to transfer closing gauge to Tank No " & iTank.ToString & "?", "", MessageBoxDefaultButton.Button2)

                            If r = System.Windows.Forms.DialogResult.Yes Then

                                drDailySummary = prvGetCurrentDailySummaryRow()

                                If Not drDailySummary Is Nothing Then

                                    ' The summary column name comes from the tank number, so tank
                                    ' 3 reads and writes TankGauge3.
                                    sbuff = Util.MNStr(drDailySummary.Item("TankGauge" & iTank.ToString.Trim))

                                    ' check for ft/in format in string

                                    Dim sArr() As String
                                    Dim sMeasurement1 As String = ""
                                    Dim sMeasurement2 As String = ""

                                    ' A stored value of the form X/Y keeps its part after the
                                    ' slash and has its first part replaced by the closing gauge,
                                    ' giving C/Y; a value with no slash, or with more than one,
                                    ' becomes just C.
                                    sArr = sbuff.Split("/")
                                    sMeasurement2 = sArr(0)
                                    If sArr.Length = 2 Then
                                        sMeasurement1 = sArr(1)
                                    Else
                                        sMeasurement1 = ""
                                    End If

                                    sMeasurement2 = sCloseGauge

                                    If sMeasurement1.Length > 0 Then
                                        sbuff = sMeasurement2 & "/" & sMeasurement1
                                    Else
                                        sbuff = sMeasurement2
                                    End If

                                    ' The new gauge is only set in the dataset row here; nothing
                                    ' in this method writes the daily summary to the database.
                                    drDailySummary("TankGauge" & iTank.ToString.Trim) = sbuff

                                End If

                            End If


                    End Select
                End If

            Catch ex As Exception
                ' Any failure during the save or the transfer is shown to the user and not
                ' rethrown.
                Msg2.ErrMsg(ex, sApp)

            End Try


        End If

    End Sub



    ''' <summary>
    ''' Reports whether the current run ticket has unsaved changes; it commits the binding edits
    ''' first, with the CRUD flag raised during EndEdit.
    ''' </summary>
    Private Function prvCheckForChangesDailyRunTicket() As Boolean
        Dim sGauge As String
        Dim sCloseGauge As String

        ' precursor for saving run ticket
        ' check for changes in run ticket


        m_bIsCrudOperOnRunTickets = True
        m_bsDailyRunTicket.EndEdit()
        m_bIsCrudOperOnRunTickets = False

        Dim drDailyRunTicket As DSWinPumperPal.DailyRunTicketRow

        drDailyRunTicket = prvGetCurrentDailyRunTicketRow()

        If drDailyRunTicket Is Nothing Then
            Return False
        End If

        ' A modified row defers to Util.DataRowCheckModified and a new row always counts as
        ' changed; for other states the gauge boxes are compared below.
        Select Case drDailyRunTicket.RowState
            Case DataRowState.Modified
                Return Util.DataRowCheckModified(drDailyRunTicket)
            Case DataRowState.Added
                Return True
        End Select

        ' Gauge strings rebuilt from the feet and inch boxes are compared with the stored ones,
        ' and any difference counts as a change.
        sGauge = prvGetGaugeValues(m_txtRunTicketOpenGaugeFeet.Text, m_txtRunTicketOpenGaugeInch.Text)
        sCloseGauge = prvGetGaugeValues(m_txtRunTicketCloseGaugeFeet.Text, m_txtRunTicketCloseGaugeInch.Text)

        If sGauge <> Util.MNStr(drDailyRunTicket.Item("OpenGauge")) Then
            Return True
        End If

        If sCloseGauge <> Util.MNStr(drDailyRunTicket.Item("CloseGauge")) Then
            Return True
        End If

        Return False

    End Function


    ''' <summary>
    ''' Any failure reading the current disposition code item, such as no current item or a row of
    ''' another type, is caught and gives Nothing.
    ''' </summary>
    Private Function prvGetCurrentDispositionCodeRow() As DSWinPumperPal.DispositionCodeLookupRow
        Dim drv As DataRowView
        Dim drCurr As DSWinPumperPal.DispositionCodeLookupRow = Nothing

        Try

            drv = m_bsDispositionCodeLookup.Current
            drCurr = drv.Row
        Catch ex As Exception
            drCurr = Nothing
        End Try

        Return drCurr

    End Function

    ''' <summary>
    ''' Reloads the disposition code lookup when bDB is set, clearing it first so a repeated load
    ''' does not add the same rows twice.
    ''' </summary>
    Private Sub prvLoadDispositionCodeLookup()

        ' not sure if this is needed
        ' LookupDiaryType and DiaryType can be filled with same data

        Dim dtaDiaryType As DSWinPumperPalTableAdapters.DispositionCodeLookupTableAdapter
        If bDB Then

            dtaDiaryType = New DSWinPumperPalTableAdapters.DispositionCodeLookupTableAdapter
            dtaDiaryType.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.DispositionCodeLookup.Clear()

            dtaDiaryType.FillByOnlyTicketType(m_dsWinPumperPal.DispositionCodeLookup)

        End If

    End Sub

    ''' <summary>
    ''' Reloads the ticket type lookup in full the same way, clearing it before the fill.
    ''' </summary>
    Private Sub prvLoadTicketTypeLookup()

        ' not sure if this is needed
        ' LookupDiaryType and DiaryType can be filled with same data

        Dim dta As DSWinPumperPalTableAdapters.TicketTypeLookupTableAdapter
        If bDB Then

            dta = New DSWinPumperPalTableAdapters.TicketTypeLookupTableAdapter
            dta.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.TicketTypeLookup.Clear()

            dta.Fill(m_dsWinPumperPal.TicketTypeLookup)

        End If

    End Sub

    ''' <summary>
    ''' Limits the ticket types offered to those allowed for the given disposition; an unknown code
    ''' clears the filter so every type shows.
    ''' </summary>
    Private Sub FilterTicketTypeLookup(ByVal DispositionCode As String)

        Select Case DispositionCode
            Case "OILRUN"
                ' TOF is offered for oil runs, and it is the one type exempt from the transporter
                ' check during validation.
                m_bsTicketTypeLookup.Filter = "LookupCode='SA' or LookupCode='TOF' or LookupCode = 'FTS'"
            Case "DRAWOFF"
                m_bsTicketTypeLookup.Filter = "LookupCode='WD'"
            Case "ADJUSTMENT"
                m_bsTicketTypeLookup.Filter = "LookupCode='OGD' or LookupCode='KKA'  or LookupCode='TLO' or LookupCode='SP' or LookupCode='TON'"
            Case Else
                ' default for now
                m_bsTicketTypeLookup.Filter = ""
        End Select

    End Sub

End Class
