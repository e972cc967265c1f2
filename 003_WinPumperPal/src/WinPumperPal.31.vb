' Holds the form's shared Boolean state flags and a set of event handlers. Date-picker handlers
' keep the report and filter date ranges in order. Menu handlers save and back up before a
' restore, restart the program with a testing date, or fill in missing gas meter and tank
' equipment rows. Validators check the gas meter 2 and 3 fields through the DevExpress error
' provider. No validator sets e.Cancel, so each one only sets or clears the error icon and focus
' still moves on. Several menu handlers end by starting an executable from sAppFolder, and two of
' them then call Application.Exit.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid


Imports Chilkat
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.Utils


Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form


#Region " Declarations "

    'member variables
    Private m_bIsLeaseInitialized As Boolean = False
    ''' <summary>
    ''' Each flag starts as False; what they stand for is fixed by how the rest of the form sets and
    ''' reads them.
    ''' </summary>
    Private m_bSortOrderGenerated As Boolean = False
    Private m_bIsDailySummarySelected As Boolean = False
    Private m_bIsDailyMenuActive As Boolean = False
    Private m_bsReloadDailyTabs As Boolean = False
    Private m_bClearDailySummary As Boolean = False
    Private m_bIsDailyChangingDate As Boolean = False
    Private m_bLeaseSummary_SelectedIndexChanged As Boolean = False
    Private m_bCreatingDailySummary As Boolean = False

    Private sPropertyNumbers As String = ""

    ''' <summary>
    ''' Created with the form instance, so the table is never Nothing once the form is constructed.
    ''' </summary>
    Private m_htblShortcutKeys As New Hashtable
    Private m_bIsCrudOperOnRunTickets As Boolean = False
    Private m_bIsCrudOperOnWaterHauls As Boolean = False
    Private m_bIsCrudOperOnEquipment As Boolean = False

    Private m_bIsDailyWellHeadSelected As Boolean = False
    Private m_bIsDailyRunTicketSelected As Boolean = False
    Private m_bIsDailyWaterHaulsSelected As Boolean = False
    Private m_bIsDailyWaterMeterSelected As Boolean = False
    Private m_bIsDailyPlungerSelected As Boolean = False
    Private m_bIsDailyCompressorSelected As Boolean = False
    Private m_bIsDailyDehydratorSelected As Boolean = False
    Private m_bIsDailyStatusSelected As Boolean = False
    Private m_bIsDailyWellTestSelected As Boolean = False
    Private m_bIsDailyOtherSelected As Boolean = False

    Private m_bIsEquipmentDataCollectedSelected As Boolean = False
    Private m_bIsEquipmentGasMeterSelected As Boolean = False
    Private m_bIsEquipmentTanksSelected As Boolean = False
    Private m_bIsEquipmentPumpingUnitSelected As Boolean = False
    Private m_bIsEquipmentPlungerSelected As Boolean = False
    Private m_bIsEquipmentCompressorSelected As Boolean = False
    Private m_bIsEquipmentSubPumpSelected As Boolean = False
    Private m_bIsEquipmentWellSelected As Boolean = False
    Private m_bIsEquipmentNotesSelected As Boolean = False
    Private m_bIsEquipmentOtherSelected As Boolean = False


    Private m_bIsEquipmentInitialized As Boolean = False
    Private m_bIsCompanyInitialized As Boolean = False
    Private m_bIsPumperInitialized As Boolean = False

    Private m_bIsEquipmentMenuActive As Boolean = False
    Private m_bIsLeaseMenuActive As Boolean = False

    Private m_bIsDailyWelltestBoRequired As Boolean = False
    Private m_bIsDailyWelltestBwRequired As Boolean = False
    Private m_bIsDailyWelltestMcfdRequired As Boolean = False

#End Region

#Region " Other code "

    ''' <summary>
    ''' Runs when the end-date calendar closes. It corrects the date in two steps before passing the
    ''' final value on to prvEndDate_ValueChanged.
    ''' </summary>
    Private Sub m_dtpEndDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_dtpEndDate.CloseUp

        ' Compares calendar days only, so choosing today is accepted. A later day is reported and
        ' replaced with dtmNow. This check sits outside the Try.
        If m_dtpEndDate.Value.Date > Now.Date Then
            ErrMsg("End date can not be after today", sApp)
            m_dtpEndDate.Value = dtmNow
        End If

        Try
            ' Keeps begin no later than end by moving begin back. For example, begin 3/10 with end
            ' chosen as 3/5 leaves both at 3/5. It runs after the future-date reset, so it
            ' compares against the end date that will be kept.
            If m_dtpEndDate.Value < m_dtpBeginDate.Value Then
                m_dtpBeginDate.Value = m_dtpEndDate.Value
            End If

            ' Called explicitly so the dependent refresh sees both corrected dates; any exception
            ' from it is shown through ErrMsg instead of being raised.
            prvEndDate_ValueChanged()

        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try

    End Sub

    ''' <summary>
    ''' Validation runs only when the drop-down calendar closes, not on every value change.
    ''' </summary>
    Private Sub dtpReportBeginDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpReportBeginDate.CloseUp
        prvReportBeginDateValidation()
    End Sub

    Private Sub dtpReportEndDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpReportEndDate.CloseUp
        prvReportEndDateValidation()
    End Sub

    ''' <summary>
    ''' Everything is saved and a backup is written before the restore dialog opens, so the data as
    ''' it stands can be recovered if the restore replaces it. The program exits only when the
    ''' dialog returns OK; on cancel the form keeps running.
    ''' </summary>
    Private Sub tsRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsRestore.Click

        prvSaveAll()

        prvBackup(sLastRoute, sBackupFolder, True, sTemp, iBackupsToRetain)

        Dim dfrmRestoreBackup As New dfrmRestore
        If dfrmRestoreBackup.ShowDialog() = DialogResult.OK Then Application.Exit()

    End Sub

    Private Sub tsSetDateForTesting_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsSetDateForTesting.Click
        r = YesNoQuestionMsg("Want to set date for testing", "", MessageBoxDefaultButton.Button1)
        Select Case r
            Case System.Windows.Forms.DialogResult.Yes
                Dim ddfrm As New dfrmGetDate
                ddfrm.Title = "Testing Date"
                ddfrm.Prompt = "Enter date to use for testing :"
                ddfrm.Date = dtmNow
                r = ddfrm.ShowDialog()
                ' Only a date chosen with OK is written; a cancelled date dialog leaves TestDate
                ' as it was.
                If r = System.Windows.Forms.DialogResult.OK Then
                    Try
                        ' If reading the dialog's date throws, the message is shown and dtmDate1
                        ' keeps its earlier value, which the next line still writes.
                        dtmDate1 = ddfrm.Date
                    Catch ex As Exception
                        ErrMsg(ex.Message, "")
                    End Try

                    UserIni.WriteString("Settings", "TestDate", dtmDate1.ToString("M/d/yyyy"))
                End If

            ' Any answer other than Yes clears the stored TestDate.
            Case Else
                UserIni.WriteString("Settings", "TestDate", "")
        End Select

        ' Reached in every branch, including a cancelled date dialog: a new instance is started
        ' and this one exits. bResult is not checked before exiting.
        bResult = Util.Run(sAppFolder & "WinPumperPal.exe")
        Application.Exit()
    End Sub

    ''' <summary>
    ''' For every distinct property/date pair in EquipmentDataCollected, makes sure one
    ''' EquipmentGasMeter row and twelve EquipmentTank rows exist. Missing rows are added with
    ''' placeholder values. Each insert is preceded by a COUNT check, so running the command again
    ''' adds nothing for rows already present.
    ''' </summary>
    Private Sub tsCheckForEquipRecords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsCheckForEquipRecords.Click
        'check if equipment gasmeter record exists if not add one
        Dim sEquip As String
        Dim dtEquipGasMeter As DataTable
        Dim rwProp As Object
        Dim dt As DateTime
        Dim sSql As String
        Dim i As Integer
        Dim iTank As Integer
        Dim iCnt As Integer
        Dim db As New SqlDBCE(sConnString)
        db.OpenConnection()

        ' GROUP BY returns each PropertyNumber/Date pair once, even when a pair has several
        ' collected rows. This query runs before the Try, so its errors are not caught here.
        dtEquipGasMeter = db.ExecuteDt("SELECT PropertyNumber,[Date] FROM EquipmentDataCollected GROUP BY PropertyNumber, [Date] ORDER BY PropertyNumber, [Date]")

        Try
            For Each rwProp In dtEquipGasMeter.Rows

                sEquip = rwProp("PropertyNumber")
                dt = rwProp("Date")

                Debug.Print(sEquip)

                ' Single quotes in the property number are doubled for the SQL literal. The date
                ' uses the same MM/dd/yyyy text as the insert below, so the check and the insert
                ' address the same key.
                iCnt = db.ExecuteScalar("SELECT COUNT(*)FROM [EquipmentGasMeter] WHERE [PropertyNumber]='" & sEquip.Replace("'", "''") & "' AND [Date]='" & dt.ToString("MM/dd/yyyy") & "'")
                If iCnt > 0 Then
                    'record exists
                Else
                    ' The new gas meter row gets only the key and '<None>' as its type; other
                    ' columns are left to the table's defaults.
                    sSql = "INSERT INTO [EquipmentGasMeter] ([PropertyNumber],[Date],[GasMeterType]) VALUES ('" & sEquip.Replace("'", "''") & "','" & dt.ToString("MM/dd/yyyy") & "','<None>')"
                    i = db.ExecuteNonQuery(sSql, True)
                End If


                ' Tank numbers 1 to 12 are fixed slots. For example, a pair that already has tanks
                ' 1 to 4 gets eight inserts, for tanks 5 to 12, each with type '<None>', method
                ' 'WIDTH' and zero width and height.
                For iTank = 1 To 12
                    iCnt = db.ExecuteScalar("SELECT COUNT(*)FROM [EquipmentTank] WHERE [PropertyNumber]='" & sEquip.Replace("'", "''") & "' AND [Date]='" & dt.ToString("MM/dd/yyyy") & "' AND [TankNo]=" & iTank.ToString.Trim)
                    If iCnt > 0 Then
                        'record exists
                    Else
                        'new
                        sSql = "INSERT INTO [EquipmentTank] ([PropertyNumber],[Date],[TankNo],[Type],[CalcMethod],[Width],[Height]) VALUES ('" & sEquip.Replace("'", "''") & "','" & dt.ToString("MM/dd/yyyy") & "'," & iTank.ToString.Trim & ",'<None>','WIDTH',0,0)"
                        i = db.ExecuteNonQuery(sSql, True)
                    End If
                Next iTank


            Next rwProp


        Catch ex As Exception
            ' The first failure ends the whole pass with one message. Pairs after it are not
            ' visited until the command is run again.
            ErrMsg(ex.Message, sApp)
        End Try

    End Sub

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub OnLookAndFeelStyleChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Re-runs the required-field highlighting on every check-state change of the box.
    ''' </summary>
    Private Sub chkNotForAllocation_CheckStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkNotForAllocation.CheckStateChanged
        prvHighlightRequiredForWelltest() 'highlight any fields required for welltest
    End Sub

    ''' <summary>
    ''' Leaving either the differential or the line pressure box of meter 2 recomputes that meter;
    ''' the argument 2 selects the meter.
    ''' </summary>
    Private Sub txtGasMeter2_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtGasMeter2Differential.Leave, txtGasMeter2LinePres.Leave
        'calculate
        Try
            prvCalculateLinearAndSqRoot2(2)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the meter 2 handler, for meter 3's two boxes.
    ''' </summary>
    Private Sub txtGasMeter3_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtGasMeter3Differential.Leave, txtGasMeter3LinePres.Leave
        'calculate
        Try
            prvCalculateLinearAndSqRoot2(3)
        Catch ex As Exception
            ErrMsg(ex, sApp)
        End Try
    End Sub

#Region " Validation "

    Private Sub txtGasMeter2LinePres_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGasMeter2LinePres.Validating

        ' Read-only boxes and meters labelled BUYBACK are skipped entirely, so an error set
        ' earlier on the box is left as it was.
        If txtGasMeter2LinePres.Properties.ReadOnly = True Or lblGasMeter2Use.Text = "BUYBACK" Then
            'not needed
        Else
            ' A blank box is flagged; any non-blank text clears the error, with no range check on
            ' line pressure.
            If Util.IsNothing2(txtGasMeter2LinePres.Text) = True Then
                m_dxErrorProvider.SetError(txtGasMeter2LinePres, "Line Pressure is required for gas meter 2")
            Else
                m_dxErrorProvider.SetError(txtGasMeter2LinePres, Nothing)
            End If
        End If
    End Sub

    Private Sub txtGasMeter2Differential_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGasMeter2Differential.Validating

        If txtGasMeter2Differential.Properties.ReadOnly = True Or lblGasMeter2Use.Text = "BUYBACK" Then
            'not needed
        Else
            If Util.IsNothing2(txtGasMeter2Differential.Text) = True Then
                m_dxErrorProvider.SetError(txtGasMeter2Differential, "Differential is required for Linear gas meter 2")
            Else
                ' Bounds are inclusive: 0 and 200 pass, and 200.5 or -1 are flagged. EditValue is
                ' compared late-bound, and Or evaluates both sides.
                If txtGasMeter2Differential.EditValue < 0 Or txtGasMeter2Differential.EditValue > 200 Then
                    m_dxErrorProvider.SetError(txtGasMeter2Differential, "Differential must be between 0 and 200 for gas meter 2")
                Else
                    m_dxErrorProvider.SetError(txtGasMeter2Differential, Nothing)
                End If
            End If
        End If
    End Sub

    Private Sub txtGasMeter2Rate_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGasMeter2Rate.Validating

        ' Unlike the line pressure and differential checks, this one ignores ReadOnly and skips
        ' only BUYBACK meters.
        If lblGasMeter2Use.Text = "BUYBACK" Then
            'not needed
        Else
            If Util.IsNothing2(txtGasMeter2Rate.Text) = True Then
                m_dxErrorProvider.SetError(txtGasMeter2Rate, "Mcfd gas rate is required for Electronic gas meter 2")
            Else
                ' Inclusive range: 200000 passes and 200001 is flagged.
                If txtGasMeter2Rate.EditValue < 0 Or txtGasMeter2Rate.EditValue > 200000 Then
                    m_dxErrorProvider.SetError(txtGasMeter2Rate, "Mcfd gas rate must be between 0 and 200000 for gas meter 2")
                Else
                    m_dxErrorProvider.SetError(txtGasMeter2Rate, Nothing)
                End If
            End If
        End If
    End Sub

    Private Sub txtGasMeter3LinePres_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGasMeter3LinePres.Validating
        ' Mirrors the meter 2 line pressure rule using meter 3's box and label.
        If txtGasMeter3LinePres.Properties.ReadOnly = True Or lblGasMeter3Use.Text = "BUYBACK" Then
            'not needed
        Else
            If Util.IsNothing2(txtGasMeter3LinePres.Text) = True Then
                m_dxErrorProvider.SetError(txtGasMeter3LinePres, "Line Pressure is required for gas meter 3")
            Else
                m_dxErrorProvider.SetError(txtGasMeter3LinePres, Nothing)
            End If
        End If

    End Sub

    Private Sub txtGasMeter3Differential_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGasMeter3Differential.Validating
        ' Mirrors the meter 2 differential rule, with the same inclusive 0 to 200 range.
        If txtGasMeter3Differential.Properties.ReadOnly = True Or lblGasMeter3Use.Text = "BUYBACK" Then
            'not needed
        Else
            If Util.IsNothing2(txtGasMeter3Differential.Text) = True Then
                m_dxErrorProvider.SetError(txtGasMeter3Differential, "Differential is required for Linear gas meter 3")
            Else
                If txtGasMeter3Differential.EditValue < 0 Or txtGasMeter3Differential.EditValue > 200 Then
                    m_dxErrorProvider.SetError(txtGasMeter3Differential, "Differential must be between 0 and 200 for gas meter 3")
                Else
                    m_dxErrorProvider.SetError(txtGasMeter3Differential, Nothing)
                End If
            End If
        End If

    End Sub

    Private Sub txtGasMeter3Rate_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGasMeter3Rate.Validating
        ' Mirrors the meter 2 rate rule, with the same inclusive 0 to 200000 range and no ReadOnly
        ' check.
        If lblGasMeter3Use.Text = "BUYBACK" Then
            'not needed
        Else
            If Util.IsNothing2(txtGasMeter3Rate.Text) = True Then
                m_dxErrorProvider.SetError(txtGasMeter3Rate, "Mcfd gas rate is required for Electronic gas meter 3")
            Else
                If txtGasMeter3Rate.EditValue < 0 Or txtGasMeter3Rate.EditValue > 200000 Then
                    m_dxErrorProvider.SetError(txtGasMeter3Rate, "Mcfd gas rate must be between 0 and 200000 for gas meter 3")
                Else
                    m_dxErrorProvider.SetError(txtGasMeter3Rate, Nothing)
                End If
            End If
        End If
    End Sub

#End Region

    Private Sub gvWelltest_InitNewRow(ByVal sender As Object, ByVal e As InitNewRowEventArgs) Handles gvWelltest.InitNewRow
    End Sub

    Private Sub tsTeamViewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsTeamViewer.Click
        ' Starts the executable from the application folder; the return value of Util.Run is
        ' discarded.
        Util.Run(sAppFolder & "TeamViewerQS.exe")
    End Sub


    Private Sub tsSupremo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsSupremo.Click
        ' Same as the handler above, for a different executable in the application folder.
        Util.Run(sAppFolder & "Supremo.exe")
    End Sub
End Class
