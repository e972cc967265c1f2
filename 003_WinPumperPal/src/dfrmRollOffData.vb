' Deletes records dated before a chosen cutoff from the daily, monthly, status and well test
' tables on a background thread, then compacts the database file, while this dialog shows progress
' and closes itself when the work ends. The form's Load copies the cutoff and file path into a
' MyThread worker, wires its Progress and Done events and starts it. RollOffData raises Progress
' from the worker thread, so OnProgress re-invokes itself on the UI thread before touching
' controls. Done is raised from a Finally block on success or failure, and OnDone copies the
' worker's result into m_bResult and closes the form through the UI thread.
Imports WinPumperPal.Util

Public Class dfrmRollOffData


    ''' <summary>
    ''' Runs the roll-off on its own thread; callers set dtmDateDataToKeep and sDataFileSpec before
    ''' Start, and read bResult only after Done, because RollOffData writes it at the end of its
    ''' work.
    ''' </summary>
    Public Class MyThread


        Public bResult As Boolean
        Public dtmDateDataToKeep As DateTime
        Public sDataFileSpec As String


        ''' <summary>
        ''' Both events are raised on the worker thread, so any handler that touches controls must
        ''' marshal to the UI thread first.
        ''' </summary>
        Public Event Progress(ByVal Progress As Integer, ByVal Status As String)
        Public Event Done()



        Private m_Thread As Threading.Thread

        Public Sub Start()

            m_Thread = New Threading.Thread(AddressOf RollOffData)
            m_Thread.Start()

        End Sub

        ''' <summary>
        ''' Works through the tables in a fixed order, logging each step and raising Progress with a
        ''' rising percentage; an exception at any step skips the remaining steps, leaves earlier
        ''' deletes in place and reports failure.
        ''' </summary>
        Private Sub RollOffData()

            Dim cn As SQLDBCE = Nothing
            ' Deleting the previous log first means the file holds only this run's entries.
            util.DeleteFile(sUserFolder + "RollOffData.log")
            Dim myFileLogger As New FileLogger(sUserFolder + "RollOffData.log")
            Dim i As Integer

            Try
               
                cn = New SqlDBCE(sConnString)
                cn.ThrowErrors = True
                cn.OpenConnection()

                Dim sDateCutOffDescending As String

                ' This text is placed straight after "<" in every statement below, so it must form
                ' a complete SQL literal on its own.
                sDateCutOffDescending = Util.Sd2(dtmDateDataToKeep)

                Dim sDateCutOff As String
                sDateCutOff = "where [Date]<" & sDateCutOffDescending

                myFileLogger.AddText("Rolling Off Data Prior to " & Util.Sd(dtmDateDataToKeep))
                myFileLogger.AddText("")
    

                myFileLogger.AddText("Deleting Daily")
                RaiseEvent Progress(5, "Deleting Daily")
                i = cn.ExecuteNonQuery("Delete from Daily " & sDateCutOff, False)

                myFileLogger.AddText("Deleting Daily Compressor")
                RaiseEvent Progress(20, "Deleting Daily Compressor")
                i = cn.ExecuteNonQuery("Delete from DailyCompressor " & sDateCutOff, False)

                myFileLogger.AddText("Deleting Daily Dehydrator")
                RaiseEvent Progress(25, "Deleting Daily Dehydrator")
                i = cn.ExecuteNonQuery("Delete from DailyDehydrator " & sDateCutOff, False)

                myFileLogger.AddText("Deleting Daily Other Daily")
                RaiseEvent Progress(30, "Deleting Daily Other Daily")
                i = cn.ExecuteNonQuery("Delete from DailyOtherDaily " & sDateCutOff, False)

                myFileLogger.AddText("Deleting Daily Other Monthly")
                RaiseEvent Progress(40, "Deleting Daily Other Monthly")
                i = cn.ExecuteNonQuery("Delete from DailyOtherMonthly " & sDateCutOff, False)


                myFileLogger.AddText("Deleting Daily Plunger")
                RaiseEvent Progress(50, "Deleting Daily Plunger")
                i = cn.ExecuteNonQuery("Delete from DailyPlunger " & sDateCutOff, False)

                myFileLogger.AddText("Deleting Daily Ticket")
                RaiseEvent Progress(60, "Deleting Daily Ticket")
                i = cn.ExecuteNonQuery("Delete from DailyTicket " & sDateCutOff, False)

                myFileLogger.AddText("Deleting Monthly")
                RaiseEvent Progress(70, "Deleting Monthly")
                ' Monthly is filtered on its [Month] column rather than [Date], against the same
                ' cutoff text.
                i = cn.ExecuteNonQuery("Delete from Monthly where [Month]<" & sDateCutOffDescending, False)


                Dim dtLease As DataTable
                Dim drLease As DataRow
                Dim sPropertyNumber As String
                Dim sSql As String
                Dim dtDailyStatus As DataTable
                Dim drDailyStatus As DataRow
                Dim dtmDate As DateTime


                myFileLogger.AddText("Deleting Daily Status")
                RaiseEvent Progress(80, "Deleting Daily Status")
                Dim sCutOffDate As String

                dtLease = cn.ExecuteDt("Select * from Lease")

                ' For each lease, status rows are not simply cut at the cutoff: the seven newest
                ' rows on or before it are kept, along with everything after it.
                For Each drLease In dtLease.Rows
                    sPropertyNumber = drLease("PropertyNumber")
                    sSql = "SELECT  TOP (7) [Date]" & _
                    " FROM DailyStatus" & _
                    " WHERE  (PropertyNumber = '" & sPropertyNumber.Replace("'", "''") & "')" & _
                    " AND ([Date] <= " & sDateCutOffDescending & ")" & _
                    " ORDER BY Date DESC"

                    dtDailyStatus = cn.ExecuteDt(sSql)

                    If dtDailyStatus.Rows.Count > 0 Then
                        ' The last row of the descending list is the oldest of up to seven; with
                        ' rows for days 1 to 10 all on or before the cutoff, this is day 4, and
                        ' days 1 to 3 are deleted. With seven rows or fewer it is the oldest row,
                        ' so nothing goes. Rows sharing a date each count toward the seven.
                        drDailyStatus = dtDailyStatus.Rows(dtDailyStatus.Rows.Count - 1)
                        dtmDate = drDailyStatus("Date")
                        sCutOffDate = Util.Sd2(dtmDate)
                        i = cn.ExecuteNonQuery("Delete from DailyStatus where (PropertyNumber = '" & sPropertyNumber.Replace("'", "''") & "')" & " AND ([Date]<" & sCutOffDate & ")", False)
                    End If
                Next

                myFileLogger.AddText("Deleting Daily Welltest")
                RaiseEvent Progress(85, "Deleting Daily Welltest")
                For Each drLease In dtLease.Rows
                    sPropertyNumber = drLease("PropertyNumber")
                    ' Same scheme as DailyStatus, but each property keeps its fifteen newest well
                    ' test rows on or before the cutoff.
                    sSql = "SELECT  TOP (15) [Date]" & _
                    " FROM DailyWellTest" & _
                    " WHERE  (PropertyNumber = '" & sPropertyNumber.Replace("'", "''") & "')" & _
                    " AND ([Date] <= " & sDateCutOffDescending & ")" & _
                    " ORDER BY Date DESC"

                    Dim dtDailyWellTest As DataTable
                    Dim drDailyWellTest As DataRow
                    dtDailyWellTest = cn.ExecuteDt(sSql)

                    If dtDailyWellTest.Rows.Count > 0 Then
                        drDailyWellTest = dtDailyWellTest.Rows(dtDailyWellTest.Rows.Count - 1)
                        dtmDate = drDailyWellTest("Date")
                        sCutOffDate = Util.Sd2(dtmDate)

                        i = cn.ExecuteNonQuery("Delete from DailyWellTest where (PropertyNumber = '" & sPropertyNumber.Replace("'", "''") & "')" & " AND ([Date]<" & sCutOffDate & ")", False)
                    End If
                Next


                myFileLogger.AddText("Compacting Database")
                RaiseEvent Progress(85, "Compacting Database")
                Dim sMsg As String
                sMsg = ""
                ' The connection is closed first, so the compaction runs on the file at
                ' sDataFileSpec with no connection from this method open.
                cn.CloseConnection()

                ' bResult reflects only the compaction, since every earlier step either ran or
                ' threw into Catch.
                bResult = cn.CompactDatabase(sDataFileSpec, sMsg)
                If bResult = True Then
                    myFileLogger.AddText(sMsg)
                Else
                    myFileLogger.AddText(sMsg)
                End If

                myFileLogger.AddText("")
                If bResult = True Then
                    myFileLogger.AddText("Roll Off of Data Successful")
                    RaiseEvent Progress(100, "Roll Off of Data Successful")
                Else
                    myFileLogger.AddText("Roll Off of Data Failed")
                    RaiseEvent Progress(100, "Roll Off of Data Failed")
                End If
                ' Holds the final status on screen for two seconds before Done closes the dialog.
                Util.Sleep(2000)

            Catch ex As Exception
                ' Only the exception message is logged; bResult is set False so OnDone reports
                ' failure.
                myFileLogger.AddText("RollOffData failed. " & ex.Message)
                RaiseEvent Progress(100, "Roll Off of Data Failed")
                Util.Sleep(2000)
                bResult = False
            Finally
                If cn IsNot Nothing Then
                    cn.CloseConnection()
                End If
                ' Raised in Finally, so the form receives Done on both the success and the failure
                ' path.
                RaiseEvent Done()
            End Try

        End Sub

    End Class


    Private m_Thread As MyThread
    ''' <summary>
    ''' Set by the caller before the form loads; m_bResult holds the worker's outcome once OnDone
    ''' has run.
    ''' </summary>
    Public m_dtmDateDataToKeep As DateTime
    Public m_bResult As Boolean
    Public m_sDataFileSpec As String


    Public Delegate Sub ProgressDelegate(ByVal Progress As Integer, ByVal Status As String)

    ''' <summary>
    ''' Shows the cutoff in the title, then hands the cutoff and file path to a new worker and
    ''' starts it.
    ''' </summary>
    Private Sub dfrmProgress_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Text = "Rolling Off Data Prior to " & Util.Sd(m_dtmDateDataToKeep)
        m_Thread = New MyThread
        AddHandler m_Thread.Progress, AddressOf OnProgress
        AddHandler m_Thread.Done, AddressOf OnDone
        m_Thread.dtmDateDataToKeep = m_dtmDateDataToKeep
        m_Thread.sDataFileSpec = m_sDataFileSpec
        m_Thread.Start()
        m_bResult = m_Thread.bResult
    End Sub

    Private Sub OnProgress(ByVal Progress As Integer, ByVal Status As String)

        ' Invoke blocks the worker until the UI thread has updated the bar and label.
        If Me.InvokeRequired Then
            Me.Invoke(New ProgressDelegate(AddressOf OnProgress), Progress, Status)
        Else
            pbProgress.Value = Progress
            lblStatus.Text = Status
        End If

    End Sub

    ''' <summary>
    ''' Runs on the worker thread; m_Thread is cleared before closing, so nothing after this point
    ''' may use the worker object.
    ''' </summary>
    Private Sub OnDone()

        Select Case m_Thread.bResult
            Case True
                m_bResult = True
            Case False
                m_bResult = False
        End Select

        m_Thread = Nothing
        AccessControl()
    End Sub

    Private Sub AccessControl()
        ' Close must run on the UI thread, so calls from the worker are re-sent through Invoke.
        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(AddressOf AccessControl))
        Else
            Me.Close()
        End If
    End Sub


End Class
