' Loads a Crystal report file picked by ReportName, filters and binds it to ReportData, fills its
' formula fields, and shows it in the crv viewer. The caller must set ReportName, Title,
' ReportData and any formula field name/text pairs before the form loads, because Load reads them
' only once. The ReportDocument built in Load is shared by the PDF export, e-mail and checkbox
' handlers, which change or export that same document. The alternating-row-colors choice is read
' from UserIni in Load and written back when the form closes.
Imports WinPumperPal
Imports CrystalDecisions.CrystalReports.Engine

Namespace Global.WinPumperPal
Public Class frmReport
    Private _sReportName As String
    Private _sTitle As String
    Private _dsReportData As DataSet
    ''' <summary>
    ''' Declared with upper bound 10, so each array has 11 slots (indices 0 to 10); an index outside
    ''' that range throws from the properties below. Load pairs name and text by index and stops at
    ''' the first Nothing name, so pairs must be filled without gaps starting at 0.
    ''' </summary>
    Private _sFormulaFieldName(10) As String
    Private _sFormulaFieldText(10) As String
    ''' <summary>
    ''' Created in Load and reused by every later handler, so a formula change or export acts on the
    ''' report already shown in the viewer.
    ''' </summary>
    Private rpt As ReportDocument
    ''' <summary>
    ''' Stays False until the end of Load. Setting Checked from the saved setting in Load raises
    ''' CheckedChanged, and this flag makes that handler return before the report is ready.
    ''' </summary>
    Private bLoaded As Boolean
    Property ReportData() As DataSet
        Get
            Return _dsReportData
        End Get
        Set(ByVal ds As DataSet)
            _dsReportData = ds
        End Set
    End Property
    Property ReportName() As String
        Get
            Return _sReportName
        End Get
        Set(ByVal value As String)
            _sReportName = value
        End Set
    End Property
    Property Title() As String
        Get
            Return _sTitle
        End Get
        Set(ByVal value As String)
            _sTitle = value
        End Set
    End Property
    ''' <summary>
    ''' Default property, so a caller can write frm(0) = "FieldName" and pair it with
    ''' FormulaFieldText(0).
    ''' </summary>
    Default Property FormulaFieldName(ByVal i As Integer) As String
        Get
            Return _sFormulaFieldName(i)
        End Get
        Set(ByVal value As String)
            _sFormulaFieldName(i) = value
        End Set
    End Property
    Property FormulaFieldText(ByVal i As Integer) As String
        Get
            Return _sFormulaFieldText(i)
        End Get
        Set(ByVal value As String)
            _sFormulaFieldText(i) = value
        End Set
    End Property

    Private Sub frmReport_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saved for every report type. For reports other than the gauge sheet the box stays
        ' hidden, so the value loaded in Load is written back unchanged.
        UserIni.WriteBoolean("Settings", "AlternatingRowColors", chkAlternatingLineColors.Checked)
    End Sub

    Private Sub frmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rpt = New ReportDocument
        Dim sFileName As String = ""
        Dim sFormulaField As String = ""
        Try
            ' Hidden by default; only the Monthly Gauge Sheet case below makes it visible.
            chkAlternatingLineColors.Visible = False
            chkAlternatingLineColors.Checked = UserIni.GetBoolean("Settings", "AlternatingRowColors", True)
            ' set form Title
            Me.Text = _sTitle
            ' determine what report to use, report file and record selection 
            Select Case _sReportName
                Case "Single Day - Leases"
                    sFileName = sReportFolder & "Single Day Report Lease.rpt"
                    ' Crystal record selection syntax. Cases that never set sFormulaField assign
                    ' an empty selection formula, so those reports get no record filter from here.
                    sFormulaField = "{Daily.EquipDatGasMeter}=True OR {Daily.EquipDatTanks}=True OR {Daily.EquipDatWaterMeter}=True"
                    ' The tool panel is hidden only for the two single-day reports; the other
                    ' reports keep the viewer's setting.
                    Me.crv.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
                Case "Single Day - Wells"
                    sFileName = sReportFolder & "Single Day Report Wells.rpt"
                    sFormulaField = "{Daily.EquipDatWellTest}=True"
                    Me.crv.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
                Case "Multiple Day - Leases"
                    sFileName = sReportFolder & "Multiple Day Report Lease.rpt"
                    sFormulaField = "{Daily.EquipDatGasMeter}=True OR {Daily.EquipDatTanks}=True OR {Daily.EquipDatWaterMeter}=True"
                Case "Multiple Day - Wells"
                    sFileName = sReportFolder & "Multiple Day Report Wells.rpt"
                    sFormulaField = "{Daily.EquipDatWellTest}=True"
                Case "Monthly Gauge Sheet"
                    sFileName = sReportFolder & "Monthly Gauge Sheet.rpt"
                Case "Monthly One Line Summary"
                    sFileName = sReportFolder & "Monthly One-line Summary report.rpt"
                    sFormulaField = "{Monthly.EquipDatGasMeter}=True OR {Monthly.EquipDatTanks}=True OR {Monthly.EquipDatWaterMeter}=True"
                Case "Run Tickets"
                    sFileName = sReportFolder & "Run Ticket Report.rpt"
                    ' Doubled quotes in the VB literal become single double-quote characters, so
                    ' the formula reads {DailyTicket.DispositionCode}="OILRUN" OR ... for the five
                    ' codes.
                    sFormulaField = "{DailyTicket.DispositionCode}=""OILRUN"" OR {DailyTicket.DispositionCode}=""ADJUSTMENT"" OR {DailyTicket.DispositionCode}=""DRAWOFF"" OR {DailyTicket.DispositionCode}=""LACT"" OR {DailyTicket.DispositionCode}=""INFO"""
                Case "Welltests"
                    sFileName = sReportFolder & "Welltest Report.rpt"
                Case "Compressor"
                    sFileName = sReportFolder & "Compressor Report.rpt"
                Case "Dehydrator"
                    sFileName = sReportFolder & "Dehydrator Report.rpt"
            End Select
            ' set various report properties
            rpt.Load(sFileName)
            ' Set after Load because the formula and data source apply to the document just opened
            ' from disk.
            rpt.RecordSelectionFormula = sFormulaField
            rpt.SetDataSource(_dsReportData)

            ' update regular crystal report tabs when possible
            Select Case _sReportName
                Case "Single Day - Leases"
                    ' The title goes in as a Crystal string literal: it is wrapped in single
                    ' quotes and each embedded quote is doubled. For example, O'Neil Lease becomes
                    ' 'O''Neil Lease'.
                    rpt.DataDefinition.FormulaFields("Title1").Text = "'" & Replace(_sTitle, "'", "''") & "'"
                Case "Single Day - Wells"
                    rpt.DataDefinition.FormulaFields("Title1").Text = "'" & Replace(_sTitle, "'", "''") & "'"
                Case "Multiple Day - Leases"
                    rpt.DataDefinition.FormulaFields("Title1").Text = "'" & Replace(_sTitle, "'", "''") & "'"
                Case "Multiple Day - Wells"
                    rpt.DataDefinition.FormulaFields("Title1").Text = "'" & Replace(_sTitle, "'", "''") & "'"
                Case "Monthly Gauge Sheet"
                    ' if allow user to select alternating line colors
                    chkAlternatingLineColors.Visible = True
                    ' The report formulas get 'Y' or 'N' as string literals rather than booleans.
                    If chkAlternatingLineColors.Checked Then
                        rpt.DataDefinition.FormulaFields("AlternatingRowColors").Text = "'Y'"
                    Else
                        rpt.DataDefinition.FormulaFields("AlternatingRowColors").Text = "'N'"
                    End If
                    ' The module-level bUseOperatorForCompany flag is passed to the gauge sheet in
                    ' the same 'Y'/'N' form.
                    If bUseOperatorForCompany Then
                        rpt.DataDefinition.FormulaFields("UseOperatorForCompany").Text = "'Y'"
                    Else
                        rpt.DataDefinition.FormulaFields("UseOperatorForCompany").Text = "'N'"
                    End If
                Case "Monthly One Line Summary"
                    rpt.DataDefinition.FormulaFields("Title1").Text = "'" & Replace(_sTitle, "'", "''") & "'"
                Case "Run Tickets"
                    rpt.DataDefinition.FormulaFields("Title1").Text = "'" & Replace(_sTitle, "'", "''") & "'"
                Case "Welltests"
                    rpt.DataDefinition.FormulaFields("Title1").Text = "'" & Replace(_sTitle, "'", "''") & "'"
                Case "Compressor"
                    rpt.DataDefinition.FormulaFields("Title1").Text = "'" & Replace(_sTitle, "'", "''") & "'"
                ' No formula is set here, so the Dehydrator report keeps the Title1 text saved in
                ' its own file.
                Case "Dehydrator"
            End Select

            ' this code replaces the rpt.SetParameterValue method which did not work in crystal reports for .net.
            For i As Integer = 0 To 10
                ' Caller pairs are applied after the per-report values above, so a pair naming
                ' Title1 overrides the title set there. An empty-string name is not Nothing and is
                ' still looked up. A name that the report lacks throws, and ErrMsg reports it.
                If Me.FormulaFieldName(i) Is Nothing Then Exit For
                rpt.DataDefinition.FormulaFields(Me.FormulaFieldName(i)).Text = "'" & Replace(Me.FormulaFieldText(i), "'", "''") & "'"
            Next
        Catch ex As Exception
            ErrMsg(ex, "")
        End Try
        ' Kept as a separate Try so the viewer is still given the document even when the setup
        ' above failed part way.
        Try
            ' and show the report
            Me.crv.ReportSource = rpt
            rpt.Refresh()
        Catch ex As Exception
            ErrMsg(ex, "")
        End Try
        ' Set even if either Try failed, so later checkbox changes act on whatever state rpt
        ' reached.
        bLoaded = True
    End Sub
    ''' <summary>
    ''' Walks crv's child controls to each PageView, then to each TabControl inside it, and renames
    ''' tabs in index order. sTabNames needs at least as many entries as there are tabs, or the
    ''' lookup throws.
    ''' </summary>
    Sub RenameCrystalViewerTabs(ByVal sTabNames() As String)
        'the tabpages of the viewer are controls of the viewer's PageView. Get those.
        For Each oControl As System.Windows.Forms.Control In crv.Controls
            If TypeOf oControl Is CrystalDecisions.Windows.Forms.PageView Then
                'the TabControl is a child control of the PageView.
                For Each oTabControl As System.Windows.Forms.Control In oControl.Controls
                    If TypeOf oTabControl Is TabControl Then
                        Dim tc As TabControl = CType(oTabControl, TabControl)
                        If tc.TabPages.Count > 0 Then
                            'finally rename the tabs one by one to the sTabNames() entries in the order encountered.
                            For i As Integer = 0 To tc.TabPages.Count - 1
                                tc.TabPages(i).Text = sTabNames(i)
                            Next
                        End If
                    End If
                Next    'oTabControl
            End If
        Next    'oControl
        'NOTE: there will be several controls in the viewer's control tree that are not PageView. Skip these.
        'The ones we are interested in are always PageView.

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Setting DialogResult before Close lets a caller using ShowDialog receive OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' Suggests a PDF name built from the trimmed Title, with characters RemoveBadCharFromFilename
    ''' rejects replaced by "_". It returns quietly on cancel, on a blank name, or when the user
    ''' refuses to overwrite.
    ''' </summary>
    Private Sub btnCreatePDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreatePDF.Click
        Dim dfdo As New CrystalDecisions.Shared.DiskFileDestinationOptions
        Dim sPDFFile As String = ""
        Try
            sfd.Filter = "PDF Files (*.pdf)|*.pdf"
            sfd.InitialDirectory = MyDocumentsPath()
            sfd.FileName = RemoveBadCharFromFilename(_sTitle.Trim, "_") & ".pdf"
            r = sfd.ShowDialog
            If r = Windows.Forms.DialogResult.OK Then
                If sfd.FileName.Trim = "" Then Exit Sub

                ' determine folder for save
                sPDFFile = sfd.FileName.Trim
                If FileExists(sPDFFile) Then
                    r = YesNoQuestionMsg("The file '" & sPDFFile & "' already exists.  Want to Overwrite?", sApp, MessageBoxDefaultButton.Button1)
                    If r = Windows.Forms.DialogResult.Yes Then
                        ' The existing file is deleted before export, so an export failure after
                        ' this leaves no file at that path.
                        DeleteFile(sPDFFile)
                    Else
                        Exit Sub
                    End If
                End If

                With dfdo
                    .DiskFileName = sPDFFile
                End With
                With rpt
                    ' Crystal exports through ExportOptions, so the destination type, format and
                    ' disk file options must all be set before Export is called.
                    .ExportOptions.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                    .ExportOptions.ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                    .ExportOptions.DestinationOptions = dfdo
                    .Export()
                End With
                ' ask to run pdf
                r = YesNoQuestionMsg("Want to open PDF?", sApp, MessageBoxDefaultButton.Button1)
                If r = Windows.Forms.DialogResult.Yes Then
                    ' Only offered after Export returns without throwing; any export error jumps
                    ' to the Catch and skips this question.
                    Run(sPDFFile)
                End If
            End If
        Catch ex As Exception
            ErrMsg(ex.Message, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same save-and-export steps as the PDF button, then opens a MAPI mail window with
    ''' the PDF attached, the trimmed Title as the subject and "see attachment" as the body. The
    ''' exported PDF stays on disk afterwards.
    ''' </summary>
    Private Sub btnEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmail.Click
        Dim dfdo As New CrystalDecisions.Shared.DiskFileDestinationOptions
        Dim sFile As String = ""
        Try
            sfd.Filter = "PDF Files (*.pdf)|*.pdf"
            sfd.InitialDirectory = MyDocumentsPath()
            sfd.FileName = RemoveBadCharFromFilename(_sTitle.Trim, "_") & ".pdf"
            r = sfd.ShowDialog
            If r = Windows.Forms.DialogResult.OK Then

                If sfd.FileName.Trim = "" Then Exit Sub
                ' determine folder for save
                sFile = sfd.FileName.Trim
                If FileExists(sFile) Then
                    r = YesNoQuestionMsg("The file '" & sFile & "' already exists.  Want to Overwrite?", sApp, MessageBoxDefaultButton.Button1)
                    If r = Windows.Forms.DialogResult.Yes Then
                        ' cannot delete if it is in use
                        If IsFileInUse(sFile) Then
                            ErrMsg("The file '" & sFile & "' is currently open. This file must be closed to send the email", "")
                            Exit Sub
                        End If
                        DeleteFile(sFile)
                    Else
                        Exit Sub
                    End If
                End If

                With dfdo
                    .DiskFileName = sFile
                End With
                With rpt
                    .ExportOptions.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                    .ExportOptions.ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                    .ExportOptions.DestinationOptions = dfdo
                    .Export()
                End With
                'email the report
                Dim email As New SendFileTo.MAPI
                email.AddAttachment(sFile)
                email.SendMailPopup(_sTitle.Trim, "see attachment")
            End If
        Catch ex As Exception
            ErrMsg(ex.Message, sApp)
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites the AlternatingRowColors formula on the live document, then reassigns ReportSource
    ''' and refreshes so the viewer re-renders. The checkbox is visible only for the Monthly Gauge
    ''' Sheet, the one report whose setup sets this formula.
    ''' </summary>
    Private Sub chkAlternatingLineColors_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAlternatingLineColors.CheckedChanged
        If Not bLoaded Then Exit Sub
        If chkAlternatingLineColors.Checked Then
            rpt.DataDefinition.FormulaFields("AlternatingRowColors").Text = "'Y'"
        Else
            rpt.DataDefinition.FormulaFields("AlternatingRowColors").Text = "'N'"
        End If
        ' and show the report
        Me.crv.ReportSource = rpt
        rpt.Refresh()
    End Sub

End Class
End Namespace
