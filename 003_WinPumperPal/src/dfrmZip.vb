''' <summary>
''' Runs one zip or unzip job with Chilkat.Zip as soon as the dialog appears, logs its progress, and
''' reports the outcome. The caller sets the write-only properties (file name, pattern or target
''' folder, title, action) before showing the form. Load applies the title as the caption. Shown
''' then runs Zip2 or Unzip2 according to the action, maps m_Success to DialogResult Yes or No,
''' waits 2000 ms and closes. While a job runs, the component's events feed ProgressBar1 and the
''' ListBox2 log, and StatusStrip shows milestones during zipping.
''' </summary>
Public Class dfrmZip
    ''' <summary>
    ''' WithEvents routes the component's progress and per-file events to the handlers in the Events
    ''' region. The same instance serves both actions.
    ''' </summary>
    Private WithEvents zip As New Chilkat.Zip

#Region "Properties"
    Public WriteOnly Property ZipFileName() As String
        Set(ByVal value As String)
            m_ZipFileName = value
        End Set
    End Property
    Private m_ZipFileName As String
    Public WriteOnly Property ZipFilePattern() As String
        Set(ByVal value As String)
            m_ZipFilePattern = value
        End Set
    End Property
    Private m_ZipFilePattern As String
    Public WriteOnly Property UnzipFolder() As String
        Set(ByVal value As String)
            m_UnzipFolder = value
        End Set
    End Property
    Private m_UnzipFolder As String
    ''' <summary>
    ''' Each operation resets this to False at its start and sets True only after its last step
    ''' succeeds, so any early exit leaves False.
    ''' </summary>
    Public Property Success() As Boolean
        Get
            Return m_Success
        End Get
        Set(ByVal value As Boolean)
            m_Success = value
        End Set
    End Property
    Private m_Success As Boolean

    Public WriteOnly Property Title() As String
        Set(ByVal value As String)
            m_Title = value
        End Set
    End Property
    Private m_Title As String
    ''' <summary>
    ''' If the action matches neither Zip nor Unzip, no job runs and m_Success keeps its earlier
    ''' value (False by default), so the dialog returns No.
    ''' </summary>
    Public WriteOnly Property Action() As ZipAction
        Set(ByVal value As ZipAction)
            m_Action = value
        End Set
    End Property
    Private m_Action As ZipAction
#End Region
    Private Sub dfrmZip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = m_Title
        Application.DoEvents()
    End Sub

    Private Sub dfrmZip_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Select Case m_Action
            Case Global.WinPumperPal.ZipAction.Zip
                Zip2()
            Case Global.WinPumperPal.ZipAction.Unzip
                Unzip2()
        End Select
        If m_Success Then
            DialogResult = Windows.Forms.DialogResult.Yes
        Else
            DialogResult = Windows.Forms.DialogResult.No
        End If
        ' The pause keeps the finished log on screen before Close ends the dialog.
        Util.Sleep(2000)
        Close()
    End Sub

#Region "Zip"
    Private Sub Zip2()
        m_Success = False
        ' Any string unlocks the component for the 1st 30-days.
        zip.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")

        zip.EnableEvents = True
        ' Add the files to the archive:
        ' This starts by creating a new Zip in memory.  It is not written to disk 
        ' until the WriteZip method is called. (Also, until the last file is added,
        ' the Zip is incomplete.  It is finalized when the WriteZip method is 
        ' called.)
        zip.NewZip(m_ZipFileName)

        ' On failure the component's error text is shown and the method exits before anything is
        ' written, leaving m_Success False.
        If (Not (zip.AppendFilesEx(m_ZipFilePattern, True, False, False, True, True))) Then
            Msg2.ErrMsg(zip.LastErrorText, "")
            Exit Sub
        End If
        ListBox2.Items.Add("File Appending Successful")
        StatusStrip.Text = "File Appending Successful"
        Application.DoEvents()
        '  Finally, write the Zip to a file:
        If (Not (zip.WriteZipAndClose())) Then
            Msg2.ErrMsg(zip.LastErrorText, "")
            Exit Sub
        End If
        ListBox2.Items.Add("Zip write and close successful")
        StatusStrip.Text = "Zip write and close successful"
        ' Success is recorded only after WriteZipAndClose returns True, so appending alone never
        ' counts.
        m_Success = True
        Application.DoEvents()

    End Sub
#End Region

#Region "Unzip"
    Private Sub Unzip2()
        m_Success = False
        ' Any string unlocks the component for the 1st 30-days.
        zip.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")

        zip.EnableEvents = True

        ' This loads the Zip into memory.
        If (Not (zip.OpenZip(m_ZipFileName))) Then

            ' No archive was opened here, so this path exits without calling CloseZip.
            Msg2.ErrMsg(zip.LastErrorText, "")
            Exit Sub
        End If
        Dim dirTgt As String = m_UnzipFolder
        ' Unzip to a new directory.
        Dim numFilesUnzipped As Integer = zip.Unzip(dirTgt)
        ' A negative count signals failure. Zero or more counts as success, so an empty archive
        ' still yields Yes.
        If (numFilesUnzipped < 0) Then
            Msg2.ErrMsg(zip.LastErrorText, "")
            zip.CloseZip()
            Exit Sub
        End If
        m_Success = True
        zip.CloseZip()
    End Sub
#End Region

#Region "Events"
    Private Sub zip_OnAbortCheck(ByVal sender As Object, ByVal args As Chilkat.AbortCheckEventArgs) Handles zip.OnAbortCheck

    End Sub

    Private Sub zip_OnWriteZipPercentDone(ByVal sender As Object, ByVal args As Chilkat.PercentDoneEventArgs) Handles zip.OnPercentDone
        ' This handler and zip_OnUnzipPercentDone are both attached to OnPercentDone, so each
        ' progress event sets the bar twice with the same number. The number must lie within the
        ' bar's Minimum to Maximum range.
        ProgressBar1.Value = args.PercentDone
    End Sub

    Private Sub zip_OnFileZipped(ByVal sender As Object, ByVal args As Chilkat.FileZippedEventArgs) Handles zip.OnFileZipped
        ListBox2.Items.Add(String.Format("{0} Zip successful", args.FileName))
    End Sub

    Private Sub zip_OnToBeZipped(ByVal sender As Object, ByVal args As Chilkat.ToBeZippedEventArgs) Handles zip.OnToBeZipped
        ListBox2.Items.Add(String.Format("Zipping {0}", args.FileName))
    End Sub

    Private Sub zip_OnWriteZipBegin(ByVal sender As Object, ByVal args As System.EventArgs) Handles zip.OnWriteZipBegin

    End Sub

    Private Sub zip_OnWriteZipEnd(ByVal sender As Object, ByVal args As System.EventArgs) Handles zip.OnWriteZipEnd

    End Sub

    Private Sub zip_OnUnzipPercentDone(ByVal sender As Object, ByVal args As Chilkat.PercentDoneEventArgs) Handles zip.OnPercentDone
        ProgressBar1.Value = args.PercentDone
    End Sub

    Private Sub zip_OnToBeUnzipped(ByVal sender As Object, ByVal args As Chilkat.ToBeUnzippedEventArgs) Handles zip.OnToBeUnzipped
        ' Directory entries are logged with a DIR label so they can be told apart from files.
        If args.IsDirectory Then
            ListBox2.Items.Add(String.Format("Unzipping DIR: {0}", args.FileName))
        Else
            ListBox2.Items.Add(String.Format("Unzipping {0}", args.FileName))
        End If
    End Sub

    Private Sub zip_OnFileUnzipped(ByVal sender As Object, ByVal args As Chilkat.FileUnzippedEventArgs) Handles zip.OnFileUnzipped
        If args.IsDirectory Then
            ListBox2.Items.Add(String.Format("DIR: {0} Unzip successful", args.FileName))
        Else
            ListBox2.Items.Add(String.Format("{0} Unzip successful", args.FileName))
        End If
    End Sub

    Private Sub zip_OnUnzipBegin(ByVal sender As Object, ByVal args As System.EventArgs) Handles zip.OnUnzipBegin

    End Sub

    Private Sub zip_OnUnzipEnd(ByVal sender As Object, ByVal args As System.EventArgs) Handles zip.OnUnzipEnd

    End Sub
#End Region
End Class
