' Handles several toolbar and editor events of the main form, the largest being a daily SCADA
' import. For each day in a user-chosen range it downloads one XML file for the current route over
' FTP into the data folder. It then reads each downloaded file's ScadaData table and merges every
' record into the Daily table of the local SQL Server Compact database, keyed by property number
' and date. Progress and errors go to a non-modal log viewer. Other handlers derive a default LWTR
' value from the previous day and prompt for the number of months of data to retain.
Imports WinPumperPal_DataAccessPkg

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtLWTR As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' Runs the whole SCADA import. After the FTP object exists, an unlock failure, a connect
    ''' failure and a finished import all pass through LeaseExit, which disconnects and saves the
    ''' session log.
    ''' </summary>
    Private Sub tsLoadSCADA_Click(sender As Object, e As EventArgs) Handles tsLoadSCADA.Click

        Dim frmView As New frmLogViewer
        Dim sParm(1) As System.Data.SqlServerCe.SqlCeParameter
        Dim dt As DataTable = Nothing

        Dim drow As DataRow = Nothing
        Dim sFilename As String = ""
        Dim sTemp As String = ""
        Dim sErrMsg As String = ""
        Dim sLease As String = ""
        Dim sLeaseName As String = ""
        Dim sPropLeaseName As String = ""
        Dim sFileName2 As String

        Dim dtmDate As Date

        Dim i As Integer

        Dim Msg As String

        Dim aDate() As Date

        Dim Ftp As Chilkat.Ftp2

        Dim lFileSize As Long

        Dim dlg As dfrmGetDateRange
        Dim dtmStart As Date
        Dim dtmEnd As Date

        Dim sDataFilename As String

        Dim lFTPResult As Long
        Dim sFailReason As String
        Dim iPumperNo As Integer

        Dim dtLeases As DataTable
        Dim dv As DataView
        Dim j As Integer


        #Region "LoadSCADAAFE"

        ' Both dates default to the current date in dtmNow, so accepting the dialog unchanged
        ' requests the range from today to today.
        dlg = New dfrmGetDateRange
        dlg.Title = "Load SCADA"
        dlg.Prompt = "Enter date range for SCADA :"
        dlg.BegDate = dtmNow
        dlg.EndDate = dtmNow

        r = dlg.ShowDialog()
        If r = DialogResult.OK Then

            Try
                dtmStart = dlg.BegDate
                dtmEnd = dlg.EndDate
                aDate = Util.CreateDateArray(dtmStart, dtmEnd)
                ' The pumper number becomes part of every file name requested below.
                iPumperNo = prvGetCurrentPumperNo()

                Msg = "Results of Load SCADA from Contoso Field System on " & dtmNow.ToString("MM/dd/yy")
                frmView.Title = Msg
                frmView.LogFileSpec = Util.MyDocumentsPath() & "PPLoadSCADA.log"
                frmView.EmailSubject = "PumperPal - Load SCADA from Contoso Field System"
                ' Show is non-modal, so the viewer stays open and keeps receiving lines while this
                ' handler runs.
                frmView.Show()

                frmView.Line = ""

                Ftp = New Chilkat.Ftp2()

                ' The component must be unlocked before any other FTP call. On failure the run
                ' jumps to LeaseExit, which still disconnects and saves the session log.
                i = Ftp.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")
                If (Not i) Then
                    frmView.LineRed = "*** Cannot unlock FTP component ***"
                    frmView.LinesRed = Ftp.LastErrorText
                    GoTo LeaseExit
                End If

                Ftp.KeepSessionLog = True

                Ftp.Port = iFTPPort
                Ftp.Passive = bFTPPassive

                'Connect using TLS AUTH.
                If bFTPSecure Then
                    ' In secure mode, AuthTls upgrades the ordinary control connection to TLS
                    ' after connecting instead of using implicit SSL. RequireSslCertVerify below
                    ' makes the server certificate check mandatory.
                    Ftp.AuthTls = True
                    Ftp.Ssl = False
                End If

                Ftp.Hostname = sFTPHostname
                Ftp.Username = sFTPUsername
                Ftp.Password = sFTPPassword

                Ftp.KeepSessionLog = True
                Ftp.RequireSslCertVerify = True

                ' Connect to the FTP server.
                Ftp.ConnectTimeout = 30
                ' All three timeouts come to 30 seconds: IdleTimeoutMs is given in milliseconds,
                ' hence 30000, while the other two are given in seconds.
                Ftp.IdleTimeoutMs = 30000
                Ftp.ReadTimeout = 30

                ' ------------------------------------------------------------------------------------

                frmView.Line = "Connecting"
                ' DoEvents lets the viewer repaint before the blocking Connect call.
                System.Windows.Forms.Application.DoEvents()
                i = Ftp.Connect()
                If (Not i) Then

                    ' On failure, the last error and the session log are saved to the user folder
                    ' before the numeric ConnectFailReason is mapped to text for the viewer.
                    Ftp.SaveLastError(sUserFolder & "FTPLastError.xml")

                    sTemp = Ftp.SessionLog
                    bResult = Util.SaveTextToFile(sTemp, sUserFolder & "FTPSessionLog.txt", True, "")

                    lFTPResult = Ftp.ConnectFailReason
                    sFailReason = ""
                    Select Case lFTPResult
                        Case 1
                            sFailReason = "Empty hostname"
                        Case 2
                            sFailReason = "DNS lookup failed"
                        Case 3
                            sFailReason = "DNS timeout"
                        Case 4
                            sFailReason = "Aborted by application"
                        Case 5
                            sFailReason = "Internal failure"
                        Case 6
                            sFailReason = "Connect Timed Out"
                        Case 7
                            sFailReason = "Connect Rejected (or failed for some other reason)"
                        Case 100
                            sFailReason = "Internal schannel error"
                        Case 101
                            sFailReason = "Failed to create credentials"
                        Case 102
                            sFailReason = "Failed to send initial message to proxy"
                        Case 103
                            sFailReason = "Handshake failed"
                        Case 104
                            sFailReason = "Failed to obtain remote certificate"
                        Case 300
                            sFailReason = "Asynch op in progress"
                        Case 301
                            sFailReason = "Login failure"
                        Case Else
                            sFailReason = "Unknown"
                    End Select
                    frmView.LineRed = "*** Connection Failed ***"
                    frmView.LineRed = "Connect Failed Reason = " & lFTPResult.ToString.Trim & " " & sFailReason
                    GoTo LeaseExit
                Else
                    frmView.Line = "Connection Successful"
                    System.Windows.Forms.Application.DoEvents()

                    ' In secure mode, this switches the control channel back to unencrypted
                    ' traffic once the login has completed.
                    If bFTPSecure Then Ftp.ClearControlChannel()

                    i = Ftp.ChangeRemoteDir("SCADA")

                    ' A failed directory change is only logged. Execution continues, and the
                    ' downloads below are attempted in whatever remote directory is current.
                    If i <> True Then
                        frmView.LineRed = "*** Change Directory Failed ***"
                        frmView.LinesRed = Ftp.LastErrorText

                    End If
                    ' ThrowErrors makes database failures raise exceptions, which the handlers
                    ' below catch and write to the viewer.
                    Dim sdb As New SqlDBCE(modMain.sConnString)
                    sdb.ThrowErrors = True
                    sdb.OpenConnection()


                    Dim aFiles As New List(Of String)

                    For Each dtmDate In aDate
                        ' Example: for route 7, the local file is the data folder plus
                        ' "SCADA_Data_yyyy-MM-dd_Route_7.xml". The remote name is the same file
                        ' name without the folder.
                        sDataFilename = sDataFolder & "SCADA_Data_" & dtmDate.ToString("yyyy-MM-dd") & "_Route_" & iPumperNo.ToString.Trim & ".xml"
                        frmView.Line = "Downloading " & sDataFilename
                        System.Windows.Forms.Application.DoEvents()
                        sFileName2 = Util.GetFileName(sDataFilename)

                        ' A negative size is treated as no file for that day, so the date is
                        ' skipped without a download attempt.
                        lFileSize = Ftp.GetSizeByName(sFileName2)

                        If lFileSize < 0 Then
                            frmView.Line = "No data file exists"
                            GoTo Skip
                        End If

                        i = Ftp.GetFile(sFileName2, sDataFilename)

                        If i Then

                            frmView.Line = "Download Successful"
                            ' Only successfully downloaded files are queued in aFiles for the
                            ' import stage.
                            aFiles.Add(sDataFilename)


                        Else
                            frmView.LineRed = "*** Download Failed ***"
                            frmView.LinesRed = Ftp.LastErrorText
                        End If

Skip:

                    Next

                    ' Load lease data 

                    dtLeases = sdb.ExecuteDt("Select PropertyNumber,LeaseName from Lease")
                    dv = New DataView(dtLeases)
                    ' The view must be sorted on PropertyNumber because DataView.Find searches the
                    ' sort key. Find returns -1 when no lease matches.
                    dv.Sort = "PropertyNumber"

                    Debug.Print("**********")


                    Dim ds As DataSet
                    Dim adp As System.Data.SqlServerCe.SqlCeDataAdapter

                    Dim bAdd As Boolean

                    Try

                        ds = New DataSet()
                        Dim tad As New DSWinPumperPalTableAdapters.DailyTableAdapter
                        ' This points the typed adapter at the same database that sdb opened.
                        tad.Connection.ConnectionString = modMain.sConnString

                        Dim dtDaily As DSWinPumperPal.DailyDataTable
                        dtDaily = New DSWinPumperPal.DailyDataTable()

                        Dim dtData As DataTable


                        adp = sdb.GetDa("Daily")

                        Dim drowDaily As DataRow

                        For Each sfile As String In aFiles

                            modMain.sTemp = Util.GetFileName(sfile)

                            ' The date comes from the file name, not from the XML. "SCADA_Data_"
                            ' is 11 characters long, so Substring(11, 10) takes exactly the
                            ' yyyy-MM-dd part.
                            dtmDate = (CDate(modMain.sTemp.Substring(11, 10)))
                            ' ds is reused for every file, so it is cleared before each ReadXml. A
                            ' file without a ScadaData table throws outside the per-record
                            ' handler, and the outer catch then ends the remaining files.
                            ds.Clear()
                            ds.ReadXml(sfile)

                            dtData = ds.Tables("ScadaData")
                            frmView.LineBlue = "=============================="
                            frmView.LineBlue = "Load SCADA Data from " & sfile
                            frmView.LineBlue = ""
                            Debug.Print(sfile)
                            Debug.Print(dtmDate.ToShortDateString)

                            For Each drow In dtData.Rows
                                ' Errors are caught per record. One bad row is logged in red
                                ' between separator lines, and the remaining rows and files still
                                ' load.
                                Try

                                    sLease = drow("Property Number")
                                    sLeaseName = drow("Lease Name")

                                    ' Find lease in Lease data 

                                    j = dv.Find(sLease)
                                    If j = -1 Then
                                        sPropLeaseName = "NA"
                                    Else
                                        sPropLeaseName = dv(j)("LeaseName")
                                    End If


                                    ' FillByID is given the lease and the date. An empty result
                                    ' means no Daily row exists yet, so a new row is built with
                                    ' that key; otherwise the first returned row is edited in
                                    ' place.
                                    tad.FillByID(dtDaily, sLease, dtmDate)
                                    If dtDaily.Rows.Count = 0 Then
                                        bAdd = True
                                        drowDaily = dtDaily.NewDailyRow
                                        drowDaily("PropertyNumber") = sLease
                                        drowDaily("Date") = dtmDate
                                    Else
                                        bAdd = False
                                        drowDaily = dtDaily.Rows(0)
                                    End If


                                    ' These four fields and GasSpotRate are copied from SCADA only
                                    ' while empty, so values already on the Daily row are kept.
                                    ' The three GasScada columns below are overwritten on every
                                    ' import.
                                    If IsDBNull(drowDaily("GasProduction")) Then drowDaily("GasProduction") = drow("Gas SCADA")
                                    If IsDBNull(drowDaily("LinePressure")) Then drowDaily("LinePressure") = drow("Meter #1 LP")
                                    If IsDBNull(drowDaily("TubingPressure")) Then drowDaily("TubingPressure") = drow("Tubing Pressure")
                                    If IsDBNull(drowDaily("CasingPressure")) Then drowDaily("CasingPressure") = drow("Casing Pressure")


                                    If IsDBNull(drowDaily("GasSpotRate")) Then drowDaily("GasSpotRate") = drow("Gas SCADA - I")

                                    drowDaily("GasScada") = drow("Gas SCADA")
                                    drowDaily("GasScadaLinePressure") = drow("Meter #1 LP")
                                    drowDaily("GasScadaI") = drow("Gas SCADA - I")

                                    ' Any row still without a status is given "E", the same value
                                    ' as ProcessingStatus.Error.
                                    If Util.MNStr(drowDaily("ProcessingStatus")).Trim = "" Then drowDaily("ProcessingStatus") = "E"
                                    ' Only a new row is added to dtDaily before Update. An
                                    ' existing row is already in the table and is saved as a
                                    ' modification.
                                    If bAdd Then dtDaily.AddDailyRow(drowDaily)

                                    tad.Update(drowDaily)


                                    frmView.Line = "Daily update successful for " & sPropLeaseName & "(" & sLease & ")" & " lease " & "on '" & Format(dtmDate, "MM/dd/yy") &
                                        "' from PRS Lease " & sLeaseName
                                    Debug.Print("Daily update successful for " & sPropLeaseName & "(" & sLease & ")" & " lease " & "on '" & Format(dtmDate, "MM/dd/yy") &
                                        "' from PRS Lease " & sLeaseName)


                                    Debug.Print(drow("Gas SCADA").ToString)

                                Catch ex As Exception

                                    sErrMsg = "Error: updating daily for " & sPropLeaseName & "(" & sLease & ")" & " lease " & "on '" & Format(dtmDate, "MM/dd/yy") &
                                        "' from PRS Lease " & sLeaseName
                                    frmView.LineRed = sErrLine
                                    frmView.LineRed = sErrMsg
                                    frmView.LineRed = ex.Message
                                    frmView.LineRed = sErrLine

                                End Try


                            Next
                        Next

                    Catch ex As Exception
                        ' Reached for failures outside the per-record handler, such as a missing
                        ' ScadaData table. It ends the import of any files not yet processed.
                        frmView.Line = "Error: " & ex.Message
                    End Try

                    frmView.Line = ""


                End If

' Reached either by falling through after the import or by GoTo after an unlock or connect
' failure. GoTo Exit1 afterwards skips the outer catch.
LeaseExit:


                Ftp.Disconnect()
                sTemp = Ftp.SessionLog
                bResult = Util.SaveTextToFile(sTemp, sUserFolder & "FTPSessionLog.txt", True, "")

                GoTo Exit1

            Catch ex As Exception
                ' Exceptions that land here skip LeaseExit, so neither the disconnect nor the
                ' session log save runs for them.
                frmView.ErrMsg(ex.Message)
            End Try

        End If

Exit1:



#End Region
    End Sub


    ''' <summary>
    ''' When LWTR is still empty on focus, this fills in the previous day's LWTR minus today's water
    ''' production. Example: previous 120 and water 30 give 90; previous 20 and water 30 give -10,
    ''' which is shown as 0. Nothing is set when there is no previous-day row or when its LWTR is 0
    ''' or less.
    ''' </summary>
    Private Sub txtLWTR_GotFocus(sender As Object, e As EventArgs) Handles txtLWTR.GotFocus
        Dim sWhy As String = ""
        Dim dtmDate As Date
        Dim sPropNo As String

        Dim drowDailyCurr As DSWinPumperPal.DailyRow
        Dim drowDailyPrev As DSWinPumperPal.DailyRow
        Dim fWT As Double = 0
        Dim fWP As Double = 0
        Dim fNewLWTR As Double = 0

        If Me.txtLWTR.EditValue Is DBNull.Value Then
            sPropNo = Me.m_sPropertyNumber
            drowDailyCurr = Me.prvGetCurrentDailySummaryRow
            If Not drowDailyCurr Is Nothing Then
                dtmDate = Util.MNDate(drowDailyCurr("Date"))
                ' These steps run before WaterProduction is read, so the value used reflects the
                ' recalculation and the grid edits that UpdateCurrentRow commits.
                prvCalcAndValidate(sWhy, False, Nothing, Date.MinValue, False)
                Me.gvDaily.UpdateCurrentRow()
                drowDailyPrev = prvGetPrevDayByLease(sPropNo, dtmDate)
                If Not drowDailyPrev Is Nothing Then

                    fWT = Util.MNDbl(drowDailyPrev("LWTR"))
                    fWP = Util.MNDbl(drowDailyCurr("WaterProduction"))
                    If fWT > 0 Then
                        fNewLWTR = fWT - fWP
                        Select Case fNewLWTR
                            Case Is >= 0
                                Me.txtLWTR.EditValue = fNewLWTR
                            Case Is < 0
                                Me.txtLWTR.EditValue = 0
                        End Select
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loops until a valid count is entered or the dialog is cancelled. Cancelling leaves
    ''' iMonthsDataToRetain unchanged.
    ''' </summary>
    Private Sub tsRollOff_Click(sender As Object, e As EventArgs) Handles tsRollOff.Click
        Dim sMsg As String
        Dim sTitle As String
        Dim bOk As Boolean = False
        sTitle = ""
        sMsg = "Enter number of months of data to retain"

        While Not bOk
            r = InputDialog.InputBox(sMsg, sTitle, iMonthsDataToRetain.ToString, sTemp)
            If r <> DialogResult.OK Then Exit While
            ' Blank and non-numeric entries are rejected, as are values below 3, and each
            ' rejection prompts again. Exactly 3 is accepted: "2" reprompts, while "6" is stored.
            If sTemp.Trim.Length = 0 Then
                Msg2.ErrMsg("Must be numeric and greater than 3", "")
                Continue While
            Else
                If IsNumeric(sTemp) Then
                    If CInt(sTemp) < 3 Then
                        Msg2.ErrMsg("Must be greater than 3", "")
                        Continue While
                    End If
                    iMonthsDataToRetain = sTemp
                    bOk = True
                Else
                    Msg2.ErrMsg("Must be numeric and greater than 3", "")
                    Continue While
                End If
            End If

            ' Runs only after a value has been accepted, with the new setting already stored in
            ' iMonthsDataToRetain.
            Call CheckMonthsDataToRetain(True)
            Exit While
        End While

    End Sub

#Region "SCADA"


    ''' <summary>
    ''' The handlers from here to the end have empty bodies and only keep the Handles bindings for
    ''' these controls.
    ''' </summary>
    Private Sub txtDailyWaterMeterReading_EditValueChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles txtDailyWaterMeterReading.EditValueChanged

    End Sub

    Private Sub m_txtDailyGasMeterCum_EditValueChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles m_txtDailyGasMeterCum.EditValueChanged
    End Sub

#End Region


    Private Sub chkCalcGas_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles chkCalcGas.Validated

    End Sub

    Private Sub m_lstReportLeases_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_lstReportLeases.SelectedIndexChanged
    End Sub
End Class
