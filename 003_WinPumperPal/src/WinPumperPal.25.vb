' Handles entry of oil run tickets and daily well tests on the main form. When a gauge,
' temperature or BS&W box loses focus, the barrels are worked out from the tank gauges by
' prvCalcOilRunOrWaterHaul. For some ticket types the result is then temperature-corrected and
' reduced by BS&W before it is written to txtBblsOil. The Validating handlers only set or clear
' marks on m_dxErrorProvider, and most of them skip the RT and CIO ticket types. The well test
' buttons and the grid's row-leave event follow the same order: check for changes, validate, then
' save through the prv helpers. WelltestLiquidCalc splits the total fluid into oil and water and
' scales both to a 24-hour rate.
Imports PumperPal.BLL
Imports PumperPal.BLL.SQL.CalculationRec
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.ComponentModel
Imports ChilkatDotNet4

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binding source for the well test rows; its Current item is read as a DataRowView when
    ''' deleting.
    ''' </summary>
    Friend WithEvents m_bsDailyWellTest As System.Windows.Forms.BindingSource
    Friend WithEvents grdWelltest As DevExpress.XtraGrid.GridControl
    Friend WithEvents btnAddWelltest As System.Windows.Forms.Button
    ''' <summary>
    ''' Declared WithEvents so that the Leave handlers below can name these editors in their Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents txtBw As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOilCut As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalFluid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtHours As DevExpress.XtraEditors.TextEdit

#Region "Oil Runs"
    ''' <summary>
    ''' Runs on Leave of the close gauge, open feet, temperature, gravity and BS&amp;W boxes; open
    ''' inches is not in the list, so leaving it alone does not recalculate.
    ''' </summary>
    Private Sub OilRunCalcBbls(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_txtRunTicketOpenGaugeFeet.Leave, m_txtRunTicketCloseGaugeInch.Leave, _
                                                                   m_txtRunTicketCloseGaugeFeet.Leave, txtObservedTemp.Leave, txtObservedGrav.Leave, _
                                                                   txtCloseTemp.Leave, txtOpenTemp.Leave, txtBSaw.Leave
        Dim dOilBlbs As Double
        Dim dOilAPI As Double
        Dim sTicketType As String = cboTicketType.EditValue
        Dim sGaugeOpen As String
        Dim sGaugeClose As String
        Dim dOpen As Double : Dim dClose As Double
        Dim dOpenTemp As Double : Dim dCloseTemp As Double
        Dim dObservedGrav As Double : Dim dObservedTemp As Double : Dim dOilCut As Double
        Dim dMidTemp As Double : Dim dOilCorrFactor As Double
        Dim sMsg As String = ""

        ' Both gauge readings must come back non-empty from prvGetGaugeValues, otherwise nothing
        ' is calculated and txtBblsOil is left untouched.
        sGaugeOpen = prvGetGaugeValues(m_txtRunTicketOpenGaugeFeet.Text, m_txtRunTicketOpenGaugeInch.Text)
        sGaugeClose = prvGetGaugeValues(m_txtRunTicketCloseGaugeFeet.Text, m_txtRunTicketCloseGaugeInch.Text)

        If Not String.IsNullOrEmpty(sGaugeOpen) And Not String.IsNullOrEmpty(sGaugeClose) Then
            ' dOilBlbs is filled by the helper; the tank number comes from the combo text through
            ' Val, so a text with no leading digits gives tank 0.
            bResult = prvCalcOilRunOrWaterHaul(Val(cboRunTicketTankNumber.Text), sTicketType, sGaugeOpen, sGaugeClose, dOilBlbs, sMsg)
            ' A failed calculation shows its message and leaves the barrels box as it was.
            If Not bResult Then Msg2.ErrMsg(sMsg, sApp) : Exit Sub
            Select Case sTicketType
                ' The correction below runs only when both flags are set. With only
                ' bOilRunCalcBbls set, the raw gauge barrels are written; with it cleared, these
                ' ticket types leave txtBblsOil as it was.
                Case "SA", "FTS", "LACTD"
                    'we don't substract BS&W from oil barrels, since it is already known oil. Only substract for crude sales and LACTD
                    If bOilRunCalcBbls And bOilRunCalcBblsWithAdj Then
                        dOpenTemp = cDbl2(txtOpenTemp.Text)
                        dCloseTemp = cDbl2(txtCloseTemp.Text)
                        dObservedGrav = cDbl2(txtObservedGrav.Text)
                        dObservedTemp = cDbl2(txtObservedTemp.Text)
                        dOilCut = cDbl2(txtBSaw.Text)
                        ' Temperature correction needs all four readings above zero; if any is
                        ' missing or zero, the barrels go forward uncorrected but can still have
                        ' BS&W taken off.
                        If dOpenTemp > 0 And dCloseTemp > 0 And dObservedGrav > 0 And dObservedTemp > 0 Then
                            ' The tank temperature is taken as the average of the opening and
                            ' closing readings, e.g. 60 and 64 give 62.
                            dMidTemp = (dOpenTemp + dCloseTemp) / 2
                            dOilCorrFactor = OilVolCorrFactor.c(dObservedGrav, dObservedTemp, dMidTemp, dOilAPI)
                            ' A return of -1 from OilVolCorrFactor.c is treated as out of range:
                            ' the user is told, and the barrels keep their uncorrected value.
                            If dOilCorrFactor = -1 Then
                                Msg2.ErrMsg("An oil run detail is out of range. Can not calculate temperature adjustment.", "")
                                dOilCorrFactor = 1
                            Else
                                ' Example: 100 barrels with a factor of 0.99 gives 99.
                                dOilBlbs = dOilBlbs * dOilCorrFactor
                            End If
                        End If

                        'BS&W is ticket is just a sample, not necessarily the overall percent of to-be-sold oil by the truck. 
                        'Tank strapping determines overall percent of oil/water/dirt. Therefore no need to take BS&W percent off of oil barrels.
                        'after knowing temp adj oil, we subtract agreed oil percent by the purchaser from oil barrels. This would be more accurate.
                        If Not Util.IsNothing2(txtBSaw.Text) Then
                            ' BS&W is a percent, so 0.5 removes half a percent: 99 * (1 - 0.005) =
                            ' 98.505, which is shown as 98.5.
                            dOilBlbs = dOilBlbs * (1 - dOilCut / 100)
                        End If
                    End If

                    ' Formatted to one decimal place; the rounding happens only in the display
                    ' text.
                    If bOilRunCalcBbls Then txtBblsOil.Text = Format(dOilBlbs, "0.0")
                ' These ticket types always get the raw gauge barrels, with no correction and no
                ' BS&W deduction.
                Case "TON", "WD", "OGD", "KKA", "SP", "TLO", "TOF"
                    txtBblsOil.Text = Format(dOilBlbs, "0.0")
                ' Any other ticket type leaves the barrels box unchanged.
                Case Else
            End Select
        End If
        
    End Sub
    
    Private Sub cboRunTicketTankNumber_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboRunTicketTankNumber.Validating
        'Problem here is that text is present but value doesn't go into Hp_Tank_Identifier.
        If String.IsNullOrEmpty(cboRunTicketTankNumber.Text) Then
            ' Only shows a mark; e.Cancel is never set, so focus is free to leave.
            m_dxErrorProvider.SetError(cboRunTicketTankNumber, "Tank No required")
        Else
            m_dxErrorProvider.SetError(cboRunTicketTankNumber, "")
        End If
    End Sub

    Private Sub txtTicketNoRunTicket_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTicketNoRunTicket.Validating
        If String.IsNullOrEmpty(txtTicketNoRunTicket.Text) Then
            m_dxErrorProvider.SetError(txtTicketNoRunTicket, "Ticket No required")
        Else
            m_dxErrorProvider.SetError(txtTicketNoRunTicket, Nothing)
            ' This is the only place in these handlers that touches e.Cancel, and it sets it to
            ' False; no validator here keeps focus, they only show marks.
            e.Cancel = False
        End If
    End Sub

    Private Sub m_txtRunTicketOpenGaugeFeet_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles m_txtRunTicketOpenGaugeFeet.Validating
        Dim sTicketType As String = MNStr(cboTicketType.EditValue)
        Select Case sTicketType
            ' RT and CIO tickets do not need gauge readings, so their existing marks are left as
            ' they are.
            Case "RT", "CIO"
                Exit Sub
        End Select

        If String.IsNullOrEmpty(m_txtRunTicketOpenGaugeFeet.Text) Then
            m_dxErrorProvider.SetError(m_txtRunTicketOpenGaugeFeet, "Open Ft required")
        Else
            m_dxErrorProvider.SetError(m_txtRunTicketOpenGaugeFeet, Nothing)
        End If
    End Sub

    Private Sub m_txtRunTicketOpenGaugeInch_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles m_txtRunTicketOpenGaugeInch.Validating
        Dim sTicketType As String = MNStr(cboTicketType.EditValue)
        Select Case sTicketType
            Case "RT", "CIO"
                Exit Sub
        End Select
        If String.IsNullOrEmpty(m_txtRunTicketOpenGaugeInch.Text) Then
            m_dxErrorProvider.SetError(m_txtRunTicketOpenGaugeInch, "Open In.Qtr required")
        Else
            m_dxErrorProvider.SetError(m_txtRunTicketOpenGaugeInch, Nothing)
        End If
    End Sub

    Private Sub m_txtRunTicketCloseGaugeFeet_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles m_txtRunTicketCloseGaugeFeet.Validating
        Dim sTicketType As String = MNStr(cboTicketType.EditValue)
        Select Case sTicketType
            Case "RT", "CIO"
                Exit Sub
        End Select
        If String.IsNullOrEmpty(m_txtRunTicketCloseGaugeFeet.Text) Then
            m_dxErrorProvider.SetError(m_txtRunTicketCloseGaugeFeet, "Close Ft required")
        Else
            m_dxErrorProvider.SetError(m_txtRunTicketCloseGaugeFeet, Nothing)
        End If
    End Sub

    Private Sub m_txtRunTicketCloseGaugeInch_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles m_txtRunTicketCloseGaugeInch.Validating
        Dim sTicketType As String = MNStr(cboTicketType.EditValue)
        Select Case sTicketType
            Case "RT", "CIO"
                Exit Sub
        End Select
        If String.IsNullOrEmpty(m_txtRunTicketCloseGaugeInch.Text) Then
            m_dxErrorProvider.SetError(m_txtRunTicketCloseGaugeInch, "Close In.Qtr required")
        Else
            m_dxErrorProvider.SetError(m_txtRunTicketCloseGaugeInch, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Like the gauge checks, this is skipped for RT and CIO and only marks an empty box.
    ''' </summary>
    Private Sub txtBblsOil_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBblsOil.Validating
        Dim sTicketType As String = MNStr(cboTicketType.EditValue)
        Select Case sTicketType
            Case "RT", "CIO"
                Exit Sub
        End Select
        If String.IsNullOrEmpty(txtBblsOil.Text) Then
            m_dxErrorProvider.SetError(txtBblsOil, "Bbls required")
        Else
            m_dxErrorProvider.SetError(txtBblsOil, Nothing)
        End If
    End Sub

    Private Sub txtBSaw_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBSaw.Validating
        Dim sTicketType As String = MNStr(cboTicketType.EditValue)
        Dim txtEdit As DevExpress.XtraEditors.TextEdit
        Select Case sTicketType
            Case "RT", "CIO"
                Exit Sub
        End Select
        ' The sender is cast rather than using txtBSaw directly; a sender that is not a TextEdit
        ' is ignored.
        txtEdit = TryCast(sender, DevExpress.XtraEditors.TextEdit)
        If txtEdit IsNot Nothing Then
            If Not IsNumeric(txtEdit.Text) Then
                ' A missing or non-numeric value is marked only when details are required;
                ' otherwise any earlier mark stays in place.
                If bOilRunRequireDetails Then
                    m_dxErrorProvider.SetError(txtEdit, "Bs&w required")
                End If
            Else
                ' The cases are tested in order, so the error above 4 must come before the warning
                ' above 1. For example, 5 is an error, 2 is a warning, and 0.5 or any negative
                ' value clears the mark.
                Select Case txtEdit.EditValue
                    Case Is > 4
                        m_dxErrorProvider.SetError(sender, "Bs&w can not exceed 4%, check to make sure value on ticket is not in 10th's of a percent")
                    Case Is > 1
                        ' The Warning type shows the mark without treating it as an error,
                        ' matching the message that the report can still be sent.
                        m_dxErrorProvider.SetError(sender, "Bs&w should not exceed 1%, check to make sure value on ticket is not in 10th's of a percent. This is just a warning. Report can still be sent.", ErrorType.Warning)
                    Case Else
                        m_dxErrorProvider.SetError(sender, Nothing)
                End Select
            End If

        End If
    End Sub

    Private Sub txtObservedGrav_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtObservedGrav.Validating
        Dim sTicketType As String = MNStr(cboTicketType.EditValue)
        Dim txtEdit As DevExpress.XtraEditors.TextEdit
        Select Case sTicketType
            ' LACTD is skipped as well for gravity and the three temperature checks, in line with
            ' the BS&W-only handling that follows.
            Case "RT", "CIO", "LACTD"
                Exit Sub
        End Select
        txtEdit = TryCast(sender, DevExpress.XtraEditors.TextEdit)
        If txtEdit IsNot Nothing Then
            If Not IsNumeric(txtEdit.Text) Then
                If bOilRunRequireDetails Then
                    m_dxErrorProvider.SetError(txtEdit, "Observed gravity is required")
                End If
            Else
                ' The bounds are inclusive: 10 and 80 pass, while 9.9 or 80.1 get the mark.
                If txtEdit.EditValue > 80 OrElse txtEdit.EditValue < 10 Then
                    m_dxErrorProvider.SetError(sender, "Observed gravity should be between 10 and 80 degrees API")
                Else
                    m_dxErrorProvider.SetError(sender, Nothing)
                End If
            End If

        End If
    End Sub

    Private Sub txtObservedTemp_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtObservedTemp.Validating
        Dim sTicketType As String = MNStr(cboTicketType.EditValue)
        Dim txtEdit As DevExpress.XtraEditors.TextEdit
        Select Case sTicketType
            Case "RT", "CIO", "LACTD"
                Exit Sub
        End Select
        txtEdit = TryCast(sender, DevExpress.XtraEditors.TextEdit)
        If txtEdit IsNot Nothing Then
            If Not IsNumeric(txtEdit.Text) Then
                If bOilRunRequireDetails Then
                    m_dxErrorProvider.SetError(txtEdit, "Observed temperature is required")
                End If
            Else
                ' Observed, opening and closing temperatures share the same inclusive range of 10
                ' to 150.
                If txtEdit.EditValue < 10 OrElse txtEdit.EditValue > 150 Then
                    m_dxErrorProvider.SetError(sender, "Observed temperature should be between 10 and 150 degrees Fahrenheit")
                Else
                    m_dxErrorProvider.SetError(sender, Nothing)
                End If
            End If

        End If
    End Sub

    Private Sub txtOpenTemp_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtOpenTemp.Validating
        Dim sTicketType As String = MNStr(cboTicketType.EditValue)
        Dim txtEdit As DevExpress.XtraEditors.TextEdit
        Select Case sTicketType
            Case "RT", "CIO", "LACTD"
                Exit Sub
        End Select
        txtEdit = TryCast(sender, DevExpress.XtraEditors.TextEdit)
        If txtEdit IsNot Nothing Then
            If Not IsNumeric(txtEdit.Text) Then
                If bOilRunRequireDetails Then
                    m_dxErrorProvider.SetError(txtEdit, "Opening temperature is required")
                End If
            Else
                If txtEdit.EditValue < 10 OrElse txtEdit.EditValue > 150 Then
                    m_dxErrorProvider.SetError(sender, "Opening temperature should be between 10 and 150 degrees Fahrenheit")
                Else
                    m_dxErrorProvider.SetError(sender, Nothing)
                End If
            End If

        End If
    End Sub

    Private Sub txtCloseTemp_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCloseTemp.Validating
        Dim sTicketType As String = MNStr(cboTicketType.EditValue)
        Dim txtEdit As DevExpress.XtraEditors.TextEdit
        Select Case sTicketType
            Case "RT", "CIO", "LACTD"
                Exit Sub
        End Select
        txtEdit = TryCast(sender, DevExpress.XtraEditors.TextEdit)
        If txtEdit IsNot Nothing Then
            If Not IsNumeric(txtEdit.Text) Then
                If bOilRunRequireDetails Then
                    m_dxErrorProvider.SetError(txtEdit, "Closing temperature is required")
                End If
            Else
                If txtEdit.EditValue < 10 OrElse txtEdit.EditValue > 150 Then
                    m_dxErrorProvider.SetError(sender, "Closing temperature should be between 10 and 150 degrees Fahrenheit")
                Else
                    m_dxErrorProvider.SetError(sender, Nothing)
                End If
            End If

        End If
    End Sub

    Private Sub cboActualTicketDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboActualTicketDate.Validating
        Dim cboEdit As DevExpress.XtraEditors.ComboBoxEdit
        cboEdit = TryCast(sender, DevExpress.XtraEditors.ComboBoxEdit)
        If cboEdit IsNot Nothing Then
            ' The date is required for every ticket type, whatever bOilRunRequireDetails says.
            If Util.IsNothing2(cboEdit.Text) Then
                m_dxErrorProvider.SetError(cboEdit, "Actual ticket date is required")
            Else
                m_dxErrorProvider.SetError(sender, Nothing)
            End If
        End If
    End Sub

    Private Sub dtTicketTime_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpTicketTime.Validating
        Dim dtTime As DevExpress.XtraEditors.TimeEdit
        dtTime = TryCast(sender, DevExpress.XtraEditors.TimeEdit)
        If dtTime IsNot Nothing Then
            ' The time box is checked by whether its text parses as a date, and is required only
            ' when bOilRunRequireDetails is set.
            If Not IsDate(dtTime.Text) Then
                If bOilRunRequireDetails Then
                    m_dxErrorProvider.SetError(dtTime, "Ticket time is required")
                End If
            Else
                m_dxErrorProvider.SetError(sender, Nothing)
            End If

        End If
    End Sub

#End Region

#Region "Well test"

#Region "Following is for well test calculations"
    Private Sub btnAddWelltest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddWelltest.Click
        Try
            prvAddDailyWellTest()
            ' Disabled only if the add returns without throwing; on an exception the button stays
            ' enabled.
            btnAddWelltest.Enabled = False
        Catch ex As Exception
            Msg2.ErrMsg(ex, sApp)
        End Try

    End Sub

    Private Sub btnSaveWelltest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveWelltest.Click
        Try
            ' Nothing happens unless there are unsaved changes; validation must pass before
            ' prvSaveDailyWellTest runs.
            If prvCheckForChangesDailyWellTest() Then
                bResult = prvValidateDailyWellTest()
                If bResult Then
                    prvSaveDailyWellTest()
                    'post info on settings and stuff 
                    If Not prvCalcAndValidate(sMsg, False, Nothing, DateTime.MinValue, False) And bShowValidationMsg Then
                        Msg2.ErrMsg(sMsg, sApp)
                    End If

                Else
                    Msg2.InfoMsg("Problems must be corrected to save Welltest", sApp)
                End If
            End If
        Catch ex As Exception
            Msg2.ErrMsg(ex, sApp)
        End Try

    End Sub

    Private Sub btnDeleteWelltest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteWelltest.Click
        Dim view As DataRowView = m_bsDailyWellTest.Current()
        If view Is Nothing Then Exit Sub
        ' A detached row is a new row that was never added to the table, so it is discarded by
        ' CancelEdit with no prompt.
        If view.Row.RowState = DataRowState.Detached Then
            Try
                m_bsDailyWellTest.CancelEdit()
                prvHighlightRequiredForWelltest()
            Catch ex As Exception
                Msg2.ErrMsg(ex, sApp)
            End Try
        Else
            Try
                ' Rows that already exist need a confirmation, with No as the default button.
                If Msg2.YesNoWarningMsg("Are you sure you want to delete this Welltest?", sApp, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    prvDeleteDailyWellTest()
                    prvHighlightRequiredForWelltest()
                End If
            Catch ex As Exception
                Msg2.ErrMsg(ex, sApp)
            End Try
        End If

    End Sub

    Private Sub gvWelltest_BeforeLeaveRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles gvWelltest.BeforeLeaveRow
        If IsNothing(Me.ActiveControl) Then
        Else
            ' The save prompt appears only when the grid itself has focus, so moving between rows
            ' from code or other controls passes through.
            If Me.ActiveControl.Name = "grdWelltest" Then
                If prvCheckForChangesDailyWellTest() Then
                    r = Msg2.YesNoWarningMsg("Want to save Welltest?", sApp, MessageBoxDefaultButton.Button1)
                    If r = Windows.Forms.DialogResult.Yes Then
                        bResult = prvValidateDailyWellTest()
                        If bResult Then
                            prvSaveDailyWellTest()
                        Else
                            Msg2.WarnMsg("Problems must be corrected to save Welltest", sApp)
                            ' Blocks the row change, leaving the user on the invalid row until it
                            ' is fixed.
                            e.Allow = False
                        End If
                    Else
                        'restore back to original value if user doesn't want to save their changes
                        prvLoadDailyWellTest(m_sPropertyNumber, m_dtmDate)
                        ' After the reload, the flag marks the daily tabs for reloading.
                        m_bsReloadDailyTabs = True
                    End If
                End If
            Else
                'do nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs whenever any of the five well test boxes loses focus, and recalculates from scratch
    ''' each time.
    ''' </summary>
    Private Sub WelltestLiquidCalc(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHours.Leave, txtTotalFluid.Leave, txtOilCut.Leave, txtBo.Leave, txtBw.Leave
        Dim bBo As Boolean, bBw As Boolean, bHours As Boolean, bFluid As Boolean, bOilCut As Boolean
        Dim dBo, dBw, dOilCut, dFluid, dHours As Double
        bHours = IsNumeric(txtHours.EditValue)
        If bHours Then
            dHours = MNDbl(txtHours.EditValue)
            bHours = True
        Else
            dHours = 0
        End If
        If IsNumeric(txtTotalFluid.EditValue) Then
            dFluid = MNDbl(txtTotalFluid.EditValue)
            bFluid = True
        End If
        If IsNumeric(txtOilCut.EditValue) Then
            dOilCut = MNDbl(txtOilCut.EditValue)
            bOilCut = True
        End If

        If bFluid And bOilCut Then
            ' Oil cut here is a fraction from 0 to 1, not a percent. Example: 200 total fluid at
            ' 0.25 gives 50 oil and 150 water.
            If dOilCut >= 0 And dOilCut <= 1 Then
                dBo = dFluid * dOilCut
                dBw = dFluid - dBo
                m_dxErrorProvider.SetError(txtBo, "")
                m_dxErrorProvider.SetError(txtBw, "")
                txtBo.EditValue = dBo
                txtBw.EditValue = dBw
            End If
        Else
            ' With no fluid and cut, the oil and water boxes the user typed are used as they are
            ' and are not written back here.
            If IsNumeric(txtBo.EditValue) Then
                dBo = MNDbl(txtBo.EditValue)
                bBo = True
            End If
            If IsNumeric(txtBw.EditValue) Then
                dBw = MNDbl(txtBw.EditValue)
                bBw = True
            End If
        End If

        If bHours Then
            If dHours > 0 Then
                ' Scales to a daily rate. Example: 50 oil and 150 water over 12 hours become 100
                ' and 300 per day. A zero or non-numeric hours value skips the scaling.
                dBo = dBo * 24 / dHours
                dBw = dBw * 24 / dHours
            End If
            If bFluid And bOilCut Then
                If dOilCut >= 0 And dOilCut <= 1 Then
                    m_dxErrorProvider.SetError(txtBo, "")
                    m_dxErrorProvider.SetError(txtBw, "")
                    ' When the values come from fluid and cut, the daily rates overwrite the oil
                    ' and water boxes. They are rebuilt from the fluid on each call, so later
                    ' Leave events do not compound the scaling.
                    txtBo.EditValue = dBo
                    txtBw.EditValue = dBw
                End If
            End If
        End If

        ' If the cut is out of range, both values stay 0 and the labels show 0.0 and 0. Water is
        ' shown as a whole number, oil to one decimal place.
        lblBopd.Text = Format(dBo, "0.0")
        lblBwpd.Text = Format(dBw, "0")
    End Sub

#End Region
#End Region

End Class
