Imports System.Windows.Forms
Imports WinPumperPal

' The route jobs, each from its Options menu item or the Leases tab's button on the program's
' window, with its dialogs answered as a user would.
Public Class RouteJobsTests

    ''' <summary>
    ''' Start writes this date as MonthsDataDateChecked and sets dtmNow to it, so every run sees
    ''' 8/5/2009 as today; the roll-off and autofill cases below pick their row dates around it.
    ''' </summary>
    Private Shared ReadOnly Today As Date = #8/5/2009#

    <Fact>
    Public Sub CreateRoute_AtTheStart_TheNewRouteHoldsItsCompanyAndPumper()
        Using p As New RouteRun()
            ' The RouteRun constructor resets RouteLoadOption to the enum's zero value, so this
            ' has to come after it and before Start; Dispose puts the saved value back for later
            ' tests.
            RouteRun.SetGlobal("RouteLoadOption", RouteLoadOptions.Create)
            ' The reply is queued before Start, with no click, because the dialog opens while the
            ' window is starting; prvRun starts the answering timer before it shows the window.
            p.Answer(Of dfrmCreateRoute)(Sub(d)
                                             RouteRun.SetText(d, "m_txtCompanyName", "NEWCO")
                                             RouteRun.SetText(d, "m_txtCompanyNumber", "3")
                                             RouteRun.SetText(d, "m_txtPumperName", "Joe")
                                             RouteRun.SetText(d, "m_txtPumperNumber", "42")
                                             RouteRun.PerformClick(d, "OK_Button")
                                         End Sub)
            ' An empty route sets bDB False, so the route checks are skipped and LastRoute is
            ' written as "".
            p.Start("", Today)

            ' The pumper number is padded to four digits, 42 giving 0042, the same format NewRoute
            ' uses for its own files.
            Dim sRoute As String = p.UserFolder & "Data\NEWCO_0042.sdf"
            Assert.Equal("NEWCO", p.Scalar(sRoute, "SELECT CompanyName FROM Company WHERE CompanyNo = @p1", 3))
            Assert.Equal("Joe", p.Scalar(sRoute, "SELECT PumperName FROM Pumper WHERE PumperNo = @p1", 42))
            ' Start had written "" here, so this shows that creating the route made it the last
            ' route.
            Assert.Equal(sRoute, p.UserIni.GetString("Settings", "LastRoute"))
            Assert.Equal("PumperPal 4 -> NEWCO_0042 Route", p.Window.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Lease_AddedRenumberedAndDeleted()
        Using p As New RouteRun()
            ' NewRoute builds Data\ACME_0007.sdf from the schema script, with Company row 1 and
            ' Pumper row 7.
            Dim sRoute As String = p.NewRoute("ACME", 7)
            p.Start(sRoute, Today)
            ' Page 1 of m_tbMain is Leases, the page that holds the add and delete lease buttons.
            p.SelectTab("m_tbMain", 1)

            ' The reply must be queued before Click, because Click blocks in Do until the job
            ' ends; the dialog opens modally on the window's thread and the timer's next tick
            ' answers it.
            p.Answer(Of dfrmAddLease)(Sub(d)
                                          RouteRun.SetText(d, "txtPropertyNumber", "P100")
                                          RouteRun.SetText(d, "txtLeaseName", "Smith 1")
                                          RouteRun.PerformClick(d, "btnOK")
                                      End Sub)
            p.Click("m_btnAddLease")
            Assert.Equal("Smith 1", p.Scalar(sRoute, "SELECT LeaseName FROM Lease WHERE PropertyNumber = @p1", "P100"))

            p.Answer(Of dfrmChangePropertyNumber)(Sub(d)
                                                      RouteRun.SetText(d, "txtNewPropertyNumber", "P200")
                                                      RouteRun.PerformClick(d, "btnOK")
                                                  End Sub)
            ' The route holds only the lease P100, so the renumbering can only apply to it.
            p.Click("tsChangePropertyNumber")
            Assert.Equal("Smith 1", p.Scalar(sRoute, "SELECT LeaseName FROM Lease WHERE PropertyNumber = @p1", "P200"))
            ' A count of one shows the row was renumbered in place, not copied to a second row.
            Assert.Equal(1, CInt(p.Scalar(sRoute, "SELECT COUNT(*) FROM Lease")))

            ' Without this reply the question would be closed as OK, which reads as No, and the
            ' lease would stay.
            p.AnswerMessage("Are you sure you want to delete this Lease?", DialogResult.Yes)
            p.Click("m_btnDeleteLease")
            Assert.Equal(0, CInt(p.Scalar(sRoute, "SELECT COUNT(*) FROM Lease")))
        End Using
    End Sub

    <Fact>
    Public Sub Backup_RestoredOverTheChangedRoute()
        Using p As New RouteRun()
            Dim sRoute As String = p.NewRoute("ACME", 7)
            ' The lease goes in before Start, so the backup taken below holds exactly this one
            ' row.
            p.Sql(sRoute, "INSERT INTO Lease (PropertyNumber, LeaseName, SortOrder) VALUES (@p1, @p2, @p3)", "P1", "Backed up", 1)
            p.Start(sRoute, Today)
            ' Files are listed before the backup so the new zip is found by difference; Single
            ' throws if no new file, or more than one, matches ACME_*_0007_*.zip.
            Dim aBefore() As String = Directory.GetFiles(p.UserFolder & "Backup", "*.zip")
            p.Click("tsBackup")
            Dim sBackup As String = Path.GetFileName(Directory.GetFiles(p.UserFolder & "Backup", "ACME_*_0007_*.zip").Except(aBefore).Single())
            Assert.True(p.Said("Backup Successful"))

            ' After this insert the route has two leases; a restored count of one is what
            ' WaitForRestart polls for.
            p.Sql(sRoute, "INSERT INTO Lease (PropertyNumber, LeaseName, SortOrder) VALUES (@p1, @p2, @p3)", "P2", "Added after the backup", 2)
            p.Answer(Of dfrmRestore)(Sub(d)
                                         Dim lst As ListBox = CType(RouteRun.Member(d, "lstBackups"), ListBox)
                                         ' Entries are matched by StartsWith because a list entry
                                         ' begins with the zip's file name; if none matches,
                                         ' FindIndex gives -1 and nothing is selected.
                                         lst.SelectedIndex = lst.Items.Cast(Of String)().ToList().FindIndex(Function(s) s.StartsWith(sBackup))
                                         RouteRun.PerformClick(d, "btnOK")
                                     End Sub)
            ' Replies are matched by type or text, not by queue order, so this can follow the
            ' dfrmRestore reply.
            p.AnswerMessage("Want to restore?", DialogResult.Yes)
            p.Click("tsRestore")
            ' The program starts again to copy the restored route into Data.
            p.WaitForRestart(Function() CInt(p.Scalar(sRoute, "SELECT COUNT(*) FROM Lease")) = 1)

            Assert.Equal("Backed up", p.Scalar(sRoute, "SELECT LeaseName FROM Lease"))
        End Using
    End Sub

    <Fact>
    Public Sub RollOff_DeletesTheDailyRowsBeforeTheCutOffAndKeepsTheRest()
        Using p As New RouteRun()
            Dim sRoute As String = p.NewRoute("ACME", 7)
            p.Sql(sRoute, "INSERT INTO Lease (PropertyNumber, LeaseName, SortOrder) VALUES (@p1, @p2, @p3)", "P1", "Smith 1", 1)
            ' The dates fall on both sides of the cut-off: 3/31 and 4/29 are expected to go, while
            ' 4/30, 5/1 and 8/4 should stay, which tests the boundary day itself.
            For Each d As Date In {#3/31/2009#, #4/29/2009#, #4/30/2009#, #5/1/2009#, #8/4/2009#}
                p.Sql(sRoute, "INSERT INTO Daily (PropertyNumber, [Date], OilProduction) VALUES (@p1, @p2, @p3)", "P1", d, 1.0)
            Next
            p.Start(sRoute, Today)

            ' Three months kept on 8/5/2009: the data before the end of April goes.
            p.Answer(Of InputDialog)(Sub(d)
                                         ' The value typed here is the number of months to keep.
                                         RouteRun.SetText(d, "txtValue", "3")
                                         RouteRun.PerformClick(d, "btnOK")
                                     End Sub)
            p.Click("tsRollOff")

            ' The second argument prints every message box text seen, so a failure shows what the
            ' program reported instead.
            Assert.True(p.Said("Data rolled off successfully"), String.Join(" | ", p.Messages))
            Dim dt As DataTable = p.Table(sRoute, "SELECT [Date] FROM Daily ORDER BY [Date]")
            ' ORDER BY fixes the row order, and Assert.Equal compares the arrays element by
            ' element in that order.
            Assert.Equal({#4/30/2009#, #5/1/2009#, #8/4/2009#}, dt.Rows.Cast(Of DataRow)().Select(Function(r) CDate(r(0))).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub Autofill_DayAlreadyHoldsData_LogSaysNotAutofilledOnly()
        Using p As New RouteRun()
            Dim sRoute As String = p.NewRoute("ACME", 7)
            p.Sql(sRoute, "INSERT INTO Lease (PropertyNumber, LeaseName, SortOrder) VALUES (@p1, @p2, @p3)", "P1", "Smith 1", 1)
            ' The 8/5 row is the day that dtpAutofillDate targets, so the record to be autofilled
            ' already holds a status.
            For Each d As Date In {#8/4/2009#, #8/5/2009#}
                p.Sql(sRoute, "INSERT INTO Daily (PropertyNumber, [Date], Status) VALUES (@p1, @p2, @p3)", "P1", d, "PR")
            Next
            p.Start(sRoute, Today)

            p.Answer(Of dfrmAutoFill)(Sub(d)
                                          Dim lst As CheckedListBox = CType(RouteRun.Member(d, "lstLeases"), CheckedListBox)
                                          ' Items are DataRowViews, so the lease is found by its
                                          ' PropertyNumber rather than its position; First throws
                                          ' if P1 is missing.
                                          Dim iLease As Integer = Enumerable.Range(0, lst.Items.Count).First(Function(i) CStr(CType(lst.Items(i), DataRowView)("PropertyNumber")) = "P1")
                                          lst.SelectedIndex = iLease
                                          ' Every other item is unchecked, so only the chosen
                                          ' lease is processed, whatever the dialog checked by
                                          ' default.
                                          For i As Integer = 0 To lst.Items.Count - 1
                                              lst.SetItemChecked(i, i = iLease)
                                          Next
                                          CType(RouteRun.Member(d, "dtpAutofillDate"), DateTimePicker).Value = Today
                                          RouteRun.PerformClick(d, "btnOk")
                                      End Sub)
            p.Click("tsAutomaticAutofill")

            ' The job's outcome is read from Autofill.txt in the user folder rather than from a
            ' message box.
            Dim sLog As String = File.ReadAllText(p.UserFolder & "Autofill.txt")
            Assert.Contains("Not Autofilled, record to be autofilled may contain data", sLog)
            Assert.DoesNotContain("Autofilled successfully", sLog)
        End Using
    End Sub

    <Fact>
    Public Sub SendRoute_ThenRetrieveRoute_BringsBackTheSentRoute()
        Dim ftp As New TestFtpServer()
        Using p As New RouteRun()
            Dim sRoute As String = p.NewRoute("ACME", 7)
            p.Sql(sRoute, "INSERT INTO Lease (PropertyNumber, LeaseName, SortOrder) VALUES (@p1, @p2, @p3)", "P1", "Sent", 1)
            ' Start reads the FTP globals from the ini section named by the route's company in
            ' upper case, so the settings must be under ACME before Start.
            ftp.WriteSettings(p.UserIni, "ACME")
            p.Start(sRoute, Today)

            p.Click("tsSendRoute")
            ' The expected name takes its date from the machine clock (Now), not from the Today
            ' passed to Start.
            Assert.Contains("ACME_" & Now.ToString("yyMMdd") & "_0007.zip", ftp.List())

            p.Sql(sRoute, "INSERT INTO Lease (PropertyNumber, LeaseName, SortOrder) VALUES (@p1, @p2, @p3)", "P2", "Not sent", 2)
            ' The button is clicked with the dialog's fields as the dialog itself fills them.
            p.Answer(Of dfrmRetrieveRoute)(Sub(d) RouteRun.PerformClick(d, "btnRetrieveRoute"))
            p.Click("tsRetrieveRoute")
            ' The program starts again to copy the retrieved route into Data.
            p.WaitForRestart(Function() CInt(p.Scalar(sRoute, "SELECT COUNT(*) FROM Lease")) = 1)

            Assert.True(p.Said("Retrieve Route Successful"), String.Join(" | ", p.Messages))
            ' A single lease named "Sent" shows that the sent copy replaced the route, which had a
            ' second lease added after sending.
            Assert.Equal("Sent", p.Scalar(sRoute, "SELECT LeaseName FROM Lease"))
        End Using
    End Sub

    ' The Pumper No field's key filter lets a lone minus sign through.
    <Fact>
    Public Sub RetrieveRoute_PumperNoNotANumber_PumperNoIsRequired()
        Using p As New RouteRun()
            p.Start(p.NewRoute("ACME", 7), Today)
            ' Clicking btnRetrieveRoute shows the error box modally inside this action; the timer
            ' closes it as OK, and the Cancel click then closes the dialog so Click can return.
            p.Answer(Of dfrmRetrieveRoute)(Sub(d)
                                               RouteRun.SetText(d, "txtPumperNo", "-")
                                               RouteRun.PerformClick(d, "btnRetrieveRoute")
                                               RouteRun.PerformClick(d, "btnCancel")
                                           End Sub)
            p.Click("tsRetrieveRoute")

            Assert.True(p.Said("Pumper No is required"), String.Join(" | ", p.Messages))
        End Using
    End Sub

    <Fact>
    Public Sub TransferLeases_MovesTheLeaseWithItsDailyRowsToTheOtherRoute()
        Using p As New RouteRun()
            Dim sRoute As String = p.NewRoute("ACME", 7)
            ' The target is a second ACME route, for pumper 8, with no leases.
            Dim sTarget As String = p.NewRoute("ACME", 8)
            p.Sql(sRoute, "INSERT INTO Lease (PropertyNumber, LeaseName, SortOrder) VALUES (@p1, @p2, @p3)", "P1", "Moved", 1)
            p.Sql(sRoute, "INSERT INTO Lease (PropertyNumber, LeaseName, SortOrder) VALUES (@p1, @p2, @p3)", "P2", "Stays", 2)
            For Each s As String In {"P1", "P2"}
                ' Each lease gets one Daily row, so the row counts show which lease's data moved.
                p.Sql(sRoute, "INSERT INTO Daily (PropertyNumber, [Date], OilProduction) VALUES (@p1, @p2, @p3)", s, #8/4/2009#, 5.0)
            Next
            p.Start(sRoute, Today)

            p.Answer(Of dfrmTransferLeases)(Sub(d)
                                                Dim lst As CheckedListBox = CType(RouteRun.Member(d, "lstLeases"), CheckedListBox)
                                                Dim iMoved As Integer = Enumerable.Range(0, lst.Items.Count).First(Function(i) CStr(CType(lst.Items(i), DataRowView)("PropertyNumber")) = "P1")
                                                lst.SelectedIndex = iMoved
                                                For i As Integer = 0 To lst.Items.Count - 1
                                                    lst.SetItemChecked(i, i = iMoved)
                                                Next
                                                ' The target is given as the full path of its route
                                                ' file.
                                                RouteRun.SetText(d, "txtTransferTo", sTarget)
                                                RouteRun.PerformClick(d, "btnOk")
                                            End Sub)
            p.Click("tsTransferLeases")

            Assert.Equal("Moved", p.Scalar(sTarget, "SELECT LeaseName FROM Lease"))
            Assert.Equal(5.0, CDbl(p.Scalar(sTarget, "SELECT OilProduction FROM Daily WHERE PropertyNumber = @p1", "P1")))
            Assert.Equal("Stays", p.Scalar(sRoute, "SELECT LeaseName FROM Lease"))
            ' One Daily row left in the source means only P1's row moved with its lease.
            Assert.Equal(1, CInt(p.Scalar(sRoute, "SELECT COUNT(*) FROM Daily")))
        End Using
    End Sub

    <Fact>
    Public Sub SetDateForTesting_DateCancelled_WritesNoDate()
        Using p As New RouteRun()
            p.Start(p.NewRoute("ACME", 7), Today)
            ' The question is answered Yes so that dfrmGetDate opens; cancelling it must leave
            ' TestDate unwritten.
            p.AnswerMessage("Want to set date for testing", DialogResult.Yes)
            p.Answer(Of dfrmGetDate)(Sub(d) RouteRun.PerformClick(d, "btnCancel"))
            p.Click("tsSetDateForTesting")
            ' The program starts again, whatever the answer.
            p.WaitForRestart(Function() True)

            Assert.Equal("", p.UserIni.GetString("Settings", "TestDate"))
        End Using
    End Sub

    <Fact>
    Public Sub CreateRoute_NoCompanyName_FieldIsRequired_AndNoRoute()
        Using p As New RouteRun()
            ' An existing route is loaded so the test can check that a failed create leaves it as
            ' LastRoute.
            Dim sRoute As String = p.NewRoute("ACME", 7)
            p.Start(sRoute, Today)
            Dim sError As String = Nothing
            ' Both are set to values that clicking OK cannot produce, and they are captured inside
            ' the reply because the dialog is gone once Click returns.
            Dim result As DialogResult = DialogResult.Abort
            p.Answer(Of dfrmCreateRoute)(Sub(d)
                                             RouteRun.SetText(d, "m_txtCompanyNumber", "1")
                                             RouteRun.SetText(d, "m_txtPumperName", "Joe")
                                             RouteRun.SetText(d, "m_txtPumperNumber", "5")
                                             RouteRun.PerformClick(d, "OK_Button")
                                             result = d.DialogResult
                                             ' The error is read while the dialog is still open,
                                             ' before Cancel closes it.
                                             sError = CType(RouteRun.Member(d, "m_dxErrorProvider"), ErrorProvider).GetError(CType(RouteRun.Member(d, "m_txtCompanyName"), Control))
                                             ' After the failed OK the dialog stays open, so
                                             ' without Cancel, Click would wait until Do's
                                             ' 180-second timeout.
                                             RouteRun.PerformClick(d, "Cancel_Button")
                                         End Sub)
            p.Click("tsCreateRoute")

            ' Still open after OK, with the field's error.
            Assert.Equal(DialogResult.None, result)
            Assert.Equal("Field is required", sError)
            ' Data holds only the original file, so no route was created for company 1, pumper 5.
            Assert.Equal(New String() {"ACME_0007.sdf"}, Directory.GetFiles(p.UserFolder & "Data").Select(Function(s) Path.GetFileName(s)).ToArray())
            Assert.Equal(sRoute, p.UserIni.GetString("Settings", "LastRoute"))
        End Using
    End Sub

End Class
