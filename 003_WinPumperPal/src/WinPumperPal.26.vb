' Validates the well form's daily-entry fields as the user leaves them, and computes a gas rate in
' Mcfd from line pressure, differential and a meter coefficient. Each Validating handler sets or
' clears a message on the shared m_dxErrorProvider and never sets e.Cancel, so focus is never held
' back. Yellow back colors mark fields that the current status, downtime or producing method make
' required. The rules lean on form state set elsewhere: bProd, bAllowPRStatusIfZeroProd,
' bCalcDisplacPrev, sDowntimeType and bShowBHPForSubPump. Equipment tab changes are routed to
' per-page handlers, and the tanks grid attaches SelectedIndexChanged handlers to its editing
' combo boxes.
Imports ChilkatDotNet4
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports WinPumperPal.DataAccessPkg
Imports WinPumperPal.SqlCEDatabaseCreatorPkg
Imports WinPumperPal.Calculation
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel
Imports System.Math
Imports System.Data.SqlServerCe
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraRichEdit
Imports WinPumperPal.WinPumperPal2
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraBars
Imports DevExpress.Skins
Imports WinPumperPal.WinPumperPal3
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports System.Data.DataTableExtensions
Imports System.Data.Common
Imports DevExpress.XtraEditors.Popup


Partial Public Class WinPumperPal
#Disable Warning BC40005 ' Sub or Function 'Dispose' is a conflict with inherited member 'Dispose' of type 'Component'. This is allowed, but unqualified references will not resolve to this member.
    Inherits System.Windows.Forms.Form
#Enable Warning BC40005 ' Sub or Function 'Dispose' is a conflict with inherited member 'Dispose' of type 'Component'. This is allowed, but unqualified references will not resolve to this member.

#Region " Welltest "


    ''' <summary>
    ''' Runs when any of line pressure, differential, coefficient, gas temperature or meter type
    ''' loses focus. It does nothing until both line pressure and differential hold numeric values.
    ''' The meter type is then matched exactly against the combo text to choose a formula, and the
    ''' result goes into both txtMcfd and the whole-number label.
    ''' </summary>
    Private Sub WelltestGasMeterCalc(sender As Object, e As EventArgs) Handles txtLP.Leave, txtDiff.Leave, txtCoeff.Leave, txtGasTemp.Leave, cboWelltestMeterType.Leave
        Dim iGasMeterDiff As Double, iGasMeterLP As Double, iGasMeterCoeff As Double, iGasMeterTemp As Double
        Dim bHaveLine As Boolean, bHaveDiff As Boolean
        Dim sGasMeter As String
        Dim iMcfdFlow As Double

        'do differential flow
        If IsNumeric(txtLP.EditValue) Then
            iGasMeterLP = Util.MNDbl(txtLP.EditValue)
            bHaveLine = True
        End If
        If IsNumeric(txtDiff.EditValue) Then
            iGasMeterDiff = Util.MNDbl(txtDiff.EditValue)
            bHaveDiff = True
        End If
        ' Plain And evaluates both flags. Since they are only booleans, this has no side effect.
        If bHaveLine And bHaveDiff Then
            sGasMeter = cboWelltestMeterType.Text
            iGasMeterCoeff = Util.MNDbl(txtCoeff.EditValue)
            iGasMeterTemp = Util.MNDbl(txtGasTemp.EditValue)

            ' The match is on the literal combo text, so the list items must read exactly LINEAR,
            ' SQ ROOT or ELECT.
            Select Case sGasMeter
                Case "LINEAR"
                    ' A zero, negative or non-numeric coefficient counts as missing, because
                    ' Util.MNDbl's result must be above 0. The label is cleared and txtMcfd keeps
                    ' its previous value.
                    If iGasMeterCoeff <= 0 Then
                        Msg2.ErrMsg("Gas Meter Coef is required in Welltest to calculate the Mcfd Rate", modMain.sApp)
                        lblMcfd.Text = ""
                        Exit Sub
                    End If
                    ' Multiplies the coefficient by the square root of pressure times
                    ' differential. With coefficient 2, line pressure 100 and differential 25, the
                    ' square root of 2500 is 50, so the rate is 100.
                    iMcfdFlow = iGasMeterCoeff * Sqrt(iGasMeterLP * iGasMeterDiff)
                    txtMcfd.EditValue = iMcfdFlow
                    lblMcfd.Text = Format(iMcfdFlow, "0")
                Case "SQ ROOT"
                    If iGasMeterCoeff <= 0 Then
                        Msg2.ErrMsg("Gas Meter Coef is required in Welltest to calculate the Mcfd Rate", modMain.sApp)
                        lblMcfd.Text = ""
                        Exit Sub
                    End If
                    ' Multiplies all three values with no root. With coefficient 2, line pressure
                    ' 100 and differential 25, the rate is 5000.
                    iMcfdFlow = iGasMeterCoeff * iGasMeterLP * iGasMeterDiff
                    txtMcfd.EditValue = iMcfdFlow
                    lblMcfd.Text = Format(iMcfdFlow, "0")
                ' For this type the rate is typed directly into txtMcfd, so neither the field nor
                ' the label is changed here.
                Case "ELECT"
                    'electronic meter show them mcfd
                Case Else
                    ' A blank or unrecognised meter type reports an error and clears the label,
                    ' but leaves txtMcfd as it was.
                    Msg2.ErrMsg("Gas Meter Type is required in Welltest to calculate the Mcfd Rate", modMain.sApp)
                    lblMcfd.Text = ""
                    Exit Sub
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Echoes a hand-typed rate into the label, rounded by the "0" format, so 123.6 shows as 124.
    ''' Text that is not numeric blanks the label.
    ''' </summary>
    Private Sub txtMcfd_Leave(sender As Object, e As EventArgs) Handles txtMcfd.Leave
        Dim iMcfd As Double
        If IsNumeric(txtMcfd.EditValue) Then
            iMcfd = Util.MNDbl(txtMcfd.EditValue)
            lblMcfd.Text = Format(iMcfd, "0")
        Else
            lblMcfd.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Blank or non-numeric text is an error only when IsFacility rejects the producing method. A
    ''' numeric value must lie from -30 to 20000 inclusive; the test reads Text but compares
    ''' EditValue.
    ''' </summary>
    Private Sub txtTbgPres_Validating(sender As Object, e As CancelEventArgs) _
        Handles txtTbgPres.Validating
        If Not IsNumeric(txtTbgPres.Text) Then
            If Not IsFacility(cboProducingMethod_.Text) Then
                m_dxErrorProvider.SetError(sender, "Tubing Pressure is required")
            Else
                m_dxErrorProvider.SetError(sender, Nothing)
            End If
        ElseIf txtTbgPres.EditValue < -30 Or txtTbgPres.EditValue > 20000 Then
            m_dxErrorProvider.SetError(sender, "Tubing Pressure must be between -30 and 20000")
        Else
            m_dxErrorProvider.SetError(sender, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rule as tubing pressure: required unless the producing method is a
    ''' facility, and limited to -30 through 20000.
    ''' </summary>
    Private Sub txtCsgPres_Validating(sender As Object, e As CancelEventArgs) _
        Handles txtCsgPres.Validating
        If Not IsNumeric(txtCsgPres.Text) Then
            If Not IsFacility(cboProducingMethod_.Text) Then
                m_dxErrorProvider.SetError(sender, "Casing Pressure is required")
            Else
                m_dxErrorProvider.SetError(sender, Nothing)
            End If
        ElseIf txtCsgPres.EditValue < -30 Or txtCsgPres.EditValue > 20000 Then
            m_dxErrorProvider.SetError(sender, "Casing Pressure must be between -30 and 20000")
        Else
            m_dxErrorProvider.SetError(sender, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Only an upper bound of 64 is enforced. Any value up to 64, including a negative one, passes.
    ''' </summary>
    Private Sub txtChokeSize_Validating(sender As Object, e As CancelEventArgs) _
        Handles txtChokeSize.Validating
        If Not IsNumeric(txtChokeSize.Text) Then
            If Not IsFacility(cboProducingMethod_.Text) Then
                m_dxErrorProvider.SetError(sender, "Choke Size is required")
            Else
                m_dxErrorProvider.SetError(sender, Nothing)
            End If
        ElseIf txtChokeSize.EditValue > 64 Then
            m_dxErrorProvider.SetError(sender, "Choke Size can not exceed 64")
        Else
            m_dxErrorProvider.SetError(sender, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Clears any earlier error first. A blank status, as judged by Util.IsNothing3, is an error.
    ''' Otherwise the status must agree with production: PR is required when bProd is set, and SI is
    ''' required when it is not.
    ''' </summary>
    Private Sub cboStatus_Validating(sender As Object, e As CancelEventArgs) Handles cboStatus.Validating
        '2 possible values PR and SI
        m_dxErrorProvider.SetError(sender, Nothing)
        Dim udtColor As System.Drawing.Color
        If Util.IsNothing3(cboStatus.Text) Then
            m_dxErrorProvider.SetError(sender, "Status is required")
        Else
            'if PROD > 0, must be PR and can not be SI
            If bProd Then
                ' When this check fails, Exit Sub skips the highlighting block below, so the
                ' colors stay as they were.
                If Not cboStatus.Text = "PR" Then
                    m_dxErrorProvider.SetError(sender, "Status must be PR if production is greater than 0")
                    Exit Sub
                End If
            Else
                'if OIL AND GAS is blank then STATUS must be SI.
                If Not cboStatus.Text = "SI" And Not IsFacility(cboProducingMethod_.Text) _
                And Not bAllowPRStatusIfZeroProd And Not bCalcDisplacPrev Then
                    ' A non-SI status with zero production is accepted if the method is a
                    ' facility, if bAllowPRStatusIfZeroProd is set, or if bCalcDisplacPrev is set.
                    m_dxErrorProvider.SetError(sender, "Status must be SI if production is 0")
                    Exit Sub
                End If
            End If
            m_dxErrorProvider.SetError(sender, Nothing)
        End If

        ' Under SI, downtime and the reason are highlighted, and SI pressure and hours are
        ' highlighted only at exactly 24 hours of downtime. Any other status, including blank,
        ' clears the SI fields' text and their highlighting.
        If cboStatus.Text = "SI" Then
            If Util.MNDbl(m_txtDailyWellheadDownTime.EditValue) = 24 Then
                txtSIPressure.BackColor = Color.Yellow
                txtSIHours.BackColor = Color.Yellow
            Else
                txtSIPressure.BackColor = SystemColors.Window
                txtSIHours.BackColor = SystemColors.Window
            End If
            m_txtDailyWellheadDownTime.BackColor = Color.Yellow
            cboReasons1.BackColor = Color.Yellow
        Else
            If Util.MNDbl(m_txtDailyWellheadDownTime.EditValue) = 24 Then
                ' This error is attached to the downtime box, not to sender. The clearing at the
                ' top of this handler therefore does not remove it; only the downtime box's own
                ' Validating does.
                m_dxErrorProvider.SetError(m_txtDailyWellheadDownTime, "Downtime can not be 24 hr if Status is PR")
            End If
            txtSIPressure.BackColor = SystemColors.Window
            txtSIHours.BackColor = SystemColors.Window
            txtSIPressure.Text = ""
            txtSIHours.Text = ""
            m_txtDailyWellheadDownTime.BackColor = SystemColors.Window
            cboReasons1.BackColor = SystemColors.Window
        End If

    End Sub
    ''' <summary>
    ''' Sets the highlighting from the status first. If the value is numeric, it then checks the 0
    ''' to 24 range, agreement with production, agreement with status, and finally whether a reason
    ''' is required. Blank or non-numeric text takes the branch at the end.
    ''' </summary>
    Private Sub m_txtDailyWellheadDownTime_Validating(sender As Object, e As CancelEventArgs) _
        Handles m_txtDailyWellheadDownTime.Validating

        m_dxErrorProvider.SetError(sender, Nothing)
        Dim sStatus As String = cboStatus.Text

        Dim udtColor As Color
        If sStatus = "SI" Then
            m_txtDailyWellheadDownTime.BackColor = Color.Yellow
            cboReasons1.BackColor = Color.Yellow
            ' When sDowntimeType is "C", a second reason combo is part of the entry and is
            ' highlighted together with the first.
            If sDowntimeType = "C" Then
                cboReasons2.BackColor = Color.Yellow
            End If
        Else
            m_txtDailyWellheadDownTime.BackColor = SystemColors.Window
        End If

        If IsNumeric(m_txtDailyWellheadDownTime.Text) Then
            ' Values such as -1 or 25 fail here. The Else then skips every later check, so no
            ' reason requirement is applied to an out-of-range value.
            If m_txtDailyWellheadDownTime.EditValue < 0 Or m_txtDailyWellheadDownTime.EditValue > 24 Then
                m_dxErrorProvider.SetError(sender, "Downtime must be between 0 and 24 hours")
            Else
                ' A producing well cannot be down all 24 hours. Exit Sub leaves the highlighting
                ' and reason checks undone.
                If bProd Then  'if PROD >0 then made production - downtime is 0
                    If m_txtDailyWellheadDownTime.EditValue = 24 Then
                        m_dxErrorProvider.SetError(sender, "Downtime can not be 24 hours if production is greater than 0")
                        Exit Sub
                    End If
                Else
                    'if no prod and no vol out then status must be SI if downtime is 0 status must be PR
                    If m_txtDailyWellheadDownTime.EditValue <> 24 And Not bAllowPRStatusIfZeroProd _
                    And Not bCalcDisplacPrev Then
                        ' Applies when there is no production. A value such as 12 hours is
                        ' rejected unless bAllowPRStatusIfZeroProd or bCalcDisplacPrev is set.
                        m_dxErrorProvider.SetError(sender, "Downtime must be 24 hours if production is 0")
                        Exit Sub
                    End If
                End If

                'find 24 hour downtime to display the sipress and sihours


                If cboStatus.Text = "SI" Then
                    ' SI pressure and hours are needed only for a full-day shut-in, so they are
                    ' highlighted only at exactly 24.
                    If m_txtDailyWellheadDownTime.EditValue = 24 Then
                        txtSIPressure.BackColor = Color.Yellow
                        txtSIHours.BackColor = Color.Yellow
                    Else
                        txtSIPressure.BackColor = SystemColors.Window
                        txtSIHours.BackColor = SystemColors.Window
                    End If
                Else
                    ' Under any status other than SI, only 24 is rejected. Zero and partial values
                    ' such as 6 both pass through.
                    Select Case m_txtDailyWellheadDownTime.EditValue
                        Case 24
                            m_dxErrorProvider.SetError(sender, "Downtime can not be 24 hours if status is PR")
                            Exit Sub
                        Case 0

                        Case Else
                        End Select
                End If

                ' Any positive downtime makes a reason required, whatever the status. A blank
                ' combo or one reading "<None>" counts as empty, and the message uses Category
                ' wording when sDowntimeType is "C". The error is attached to cboReasons1, not to
                ' sender.
                If m_txtDailyWellheadDownTime.EditValue > 0 Then    'all status'
                    cboReasons1.BackColor = Color.Yellow
                    If Util.IsNothing2(cboReasons1.Text) _
                    Or cboReasons1.Text = "<None>" Then
                        If sDowntimeType = "C" Then
                            m_dxErrorProvider.SetError(cboReasons1, "Category is required if Downtime is greater than 0 hours")
                        Else
                            m_dxErrorProvider.SetError(cboReasons1, "Reason is required if Downtime is greater than 0 hours")
                        End If
                    Else
                        m_dxErrorProvider.SetError(cboReasons1, "")
                    End If
                    If sDowntimeType = "C" Then
                        cboReasons2.BackColor = Color.Yellow
                    End If
                Else
                    cboReasons1.BackColor = SystemColors.Window
                    If sDowntimeType = "C" Then
                        cboReasons2.BackColor = SystemColors.Window
                    End If
                End If

            End If
        Else
            ' Downtime is blank or non-numeric here. Under SI with production, the error always
            ' fires. Without production, it fires unless Util.cDbl2 reads the text as 24.
            txtSIPressure.BackColor = SystemColors.Window
            txtSIHours.BackColor = SystemColors.Window
            If cboStatus.Text = "SI" Then
                If bProd Then
                    m_dxErrorProvider.SetError(sender, "Downtime must be > 0 is status is SI")
                Else
                    If Not Util.cDbl2(m_txtDailyWellheadDownTime.Text) = 24 Then
                        m_dxErrorProvider.SetError(sender, "Downtime must be 24 hours if production is 0 and Status is SI")
                    End If
                End If
            Else 'no text and pr
                ' A PR status with blank downtime needs no reason, so the reason error and its
                ' highlighting are cleared.
                m_dxErrorProvider.SetError(cboReasons1, "")
                cboReasons1.BackColor = SystemColors.Window
                If sDowntimeType = "C" Then
                    cboReasons2.BackColor = SystemColors.Window
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Delegates to a public routine so the same checks can also be run without a focus change.
    ''' </summary>
    Private Sub cboProducingMethod__Validating(sender As Object, e As CancelEventArgs) Handles cboProducingMethod_.Validating
        prvValidateProducingMethod()
    End Sub

    ''' <summary>
    ''' Requires a producing method, where "&lt;None&gt;" counts as blank. It highlights tubing,
    ''' casing and choke unless IsFacility accepts the method, which matches those fields' own
    ''' validators not requiring them for facilities. BHP and frequency are shown only for SUB PUMP
    ''' when bShowBHPForSubPump is set.
    ''' </summary>
    Public Sub prvValidateProducingMethod()
        Dim udtColor As System.Drawing.Color
        Dim bIsTxtCsgUnavailable As Boolean
        If Util.IsNothing2(cboProducingMethod_.Text) Or cboProducingMethod_.Text = "<None>" Then
            m_dxErrorProvider.SetError(cboProducingMethod_, "Producing Method is required")
        Else
            m_dxErrorProvider.SetError(cboProducingMethod_, Nothing)
        End If

        bIsTxtCsgUnavailable = IsFacility(cboProducingMethod_.Text)
        If bIsTxtCsgUnavailable Then 'SALT WATER DISP, WATER FLOOD or WTR SUPPLY well then make TbgPres and CsgPres unavailable
            txtCsgPres.BackColor = SystemColors.Window
            txtTbgPres.BackColor = SystemColors.Window
            txtChokeSize.BackColor = SystemColors.Window
        Else
            txtCsgPres.BackColor = Color.Yellow
            txtTbgPres.BackColor = Color.Yellow
            txtChokeSize.BackColor = Color.Yellow
        End If

        ' Both conditions must hold, so any other method hides all four controls again, even if
        ' they were shown earlier.
        If cboProducingMethod_.Text = "SUB PUMP" And bShowBHPForSubPump Then
            txtBHP.Visible = True
            lblBHP.Visible = True
            txtFreq.Visible = True
            lblFreq.Visible = True
        Else
            txtBHP.Visible = False
            lblBHP.Visible = False
            txtFreq.Visible = False
            lblFreq.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' SI pressure must be blank when Util.cDbl2 reads downtime as 0, and present when it reads 24.
    ''' For values in between, such as 6, either blank or filled passes.
    ''' </summary>
    Private Sub txtSIPressure_Validating(sender As Object, e As CancelEventArgs) _
        Handles txtSIPressure.Validating
        If Util.cDbl2(m_txtDailyWellheadDownTime.Text) = 0 Then
            If Not Util.IsNothing2(txtSIPressure.Text) Then
                m_dxErrorProvider.SetError(sender, "SI Pressure must be blank if downtime is 0 hours")
                Exit Sub
            End If
        End If

        If Util.cDbl2(m_txtDailyWellheadDownTime.Text) = 24 Then
            If Util.IsNothing2(txtSIPressure.Text) Then
                m_dxErrorProvider.SetError(sender, "SI Pressure is required if Downtime is 24 hours")
                Exit Sub
            End If
        End If
        m_dxErrorProvider.SetError(sender, Nothing)
    End Sub

    Private Sub txtSIHours_Validating(sender As Object, e As CancelEventArgs) _
        Handles txtSIHours.Validating
        ' The range check runs first and exits, so a value of 30 reports only the range message.
        Dim iSIHours As Double = Util.cDbl2(txtSIHours.Text)
        If iSIHours < 0 Or iSIHours > 24 Then
            m_dxErrorProvider.SetError(sender, "SI Hours must be between 0 and 24 hours")
            Exit Sub
        End If

        ' Applies the same blank-at-0 and required-at-24 rule as SI pressure.
        If Util.cDbl2(m_txtDailyWellheadDownTime.Text) = 0 Then
            If Not Util.IsNothing2(txtSIHours.Text) Then
                m_dxErrorProvider.SetError(sender, "SI Hours must be blank if downtime is 0 hours")
                Exit Sub
            End If
        End If
        If Util.cDbl2(m_txtDailyWellheadDownTime.Text) = 24 Then
            If Util.IsNothing2(txtSIHours.Text) Then
                m_dxErrorProvider.SetError(sender, "SI Hours is required if Downtime is 24 hours")
                Exit Sub
            End If
        End If
        m_dxErrorProvider.SetError(sender, Nothing)
    End Sub
    ''' <summary>
    ''' A reason is required only while downtime is above 0. The message always says Reason, unlike
    ''' the downtime handler, which switches to Category wording.
    ''' </summary>
    Private Sub cboReasons1_Validating(sender As Object, e As CancelEventArgs) Handles cboReasons1.Validating
        If Util.IsNothing2(cboReasons1.Text) Or cboReasons1.Text = "<None>" Then
            If Util.cDbl2(m_txtDailyWellheadDownTime.Text) > 0 Then
                m_dxErrorProvider.SetError(cboReasons1, "Reason is required if Downtime is greater than 0 hours")
            Else
                m_dxErrorProvider.SetError(sender, Nothing)
            End If
        Else
            m_dxErrorProvider.SetError(sender, Nothing)
        End If
    End Sub

    Private Sub m_txtDailyGasMeterLinePressure_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) _
                Handles m_txtDailyGasMeterLinePressure.Validating
        ' A read-only box is skipped completely, so any error already set on it is left in place.
        If m_txtDailyGasMeterLinePressure.Properties.ReadOnly Then
        Else
            If Util.IsNothing2(m_txtDailyGasMeterLinePressure.Text) Then
                m_dxErrorProvider.SetError(m_txtDailyGasMeterLinePressure, "Line Pressure is required")
            Else
                m_dxErrorProvider.SetError(m_txtDailyGasMeterLinePressure, Nothing)
            End If
        End If
    End Sub
    Private Sub m_txtDailyGasMeterDifferential_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) _
            Handles m_txtDailyGasMeterDifferential.Validating
        If m_txtDailyGasMeterDifferential.Properties.ReadOnly Then
        Else
            ' The differential is required, and limited to 0 through 200, only when chkCalcGas is
            ' checked. Unchecking it clears the error on the next validation.
            If chkCalcGas.Checked Then
                If Util.IsNothing2(m_txtDailyGasMeterDifferential.Text) Then
                    m_dxErrorProvider.SetError(m_txtDailyGasMeterDifferential, "Differential is required for Linear gas meters")
                Else
                    If m_txtDailyGasMeterDifferential.EditValue < 0 _
                    Or m_txtDailyGasMeterDifferential.EditValue > 200 Then
                        m_dxErrorProvider.SetError(m_txtDailyGasMeterDifferential, "Differential must be between 0 and 200")
                    Else
                        m_dxErrorProvider.SetError(m_txtDailyGasMeterDifferential, Nothing)
                    End If
                End If
            Else
                m_dxErrorProvider.SetError(m_txtDailyGasMeterDifferential, Nothing)
            End If
        End If
    End Sub
    Private Sub m_txtDailyGasMeterMcfdFlow_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) _
        Handles m_txtDailyGasMeterMcfdFlow.Validating

        ' Unlike the line pressure and differential boxes, this one has no read-only or checkbox
        ' bypass. The rate is always required and must lie from 0 to 200000.
        If Util.IsNothing2(m_txtDailyGasMeterMcfdFlow.Text) Then
            m_dxErrorProvider.SetError(m_txtDailyGasMeterMcfdFlow, "Mcfd gas rate is required for Electronic meters or if Calc Mcfd is not checked")
        Else
            If m_txtDailyGasMeterMcfdFlow.EditValue < 0 _
            Or m_txtDailyGasMeterMcfdFlow.EditValue > 200000 Then
                m_dxErrorProvider.SetError(m_txtDailyGasMeterMcfdFlow, "Mcfd gas rate must be between 0 and 200000")
            Else
                m_dxErrorProvider.SetError(m_txtDailyGasMeterMcfdFlow, Nothing)
            End If

        End If
    End Sub
    Private Sub m_txtDailyGasMeterCum_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) _
                Handles m_txtDailyGasMeterCum.Validating
        'not used
    End Sub
    Private Sub m_txtDailyGasMeterPriorCum_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) _
                Handles m_txtDailyGasMeterPriorCum.Validating
        'not used
    End Sub

#End Region

    Private Sub m_tbEquipment_Selected(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageEventArgs) _
       Handles m_tbEquipment.Selected

        ' Before bLoaded is set, a selection does nothing, so page handlers are not run while the
        ' form is still loading.
        If Not bLoaded Then
            'ignore on formLoad
        Else
            ' The page order in the tab control must match these indexes. An index outside 0 to 9
            ' runs no handler but still sets the flag below.
            Select Case e.PageIndex
                Case 0 'Data Collected
                    prvEquipmentDataCollectedSelected()
                Case 1 'Gas Meter
                    prvEquipmentGasMeterSelected()
                Case 2 'Tank
                    prvEquipmentTanksSelected()
                Case 3 'Pumping Unit
                    prvEquipmentPumpingUnitSelected()
                Case 4 'Plunger
                    prvEquipmentPlungerSelected()
                Case 5 'Compressor
                    prvEquipmentCompressorSelected()
                Case 6 'Sub Pump
                    prvEquipmentSubPumpSelected()
                Case 7 'Well
                    prvEquipmentWellSelected()
                Case 8 'Notes
                    prvEquipmentNotesSelected()
                Case 9 'Other
                    prvEquipmentOtherSelected()
            End Select

            ' This flag gates the welltest checkbox and the tanks grid editing handler. Neither
            ' reacts until an equipment page has been selected after loading.
            m_bIsEquipmentMenuActive = True
        End If
        Dim iIndex As Integer
    End Sub
    Private Sub m_tbEquipment_Deselected(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageEventArgs) _
       Handles m_tbEquipment.Deselected

        ' Unlike selection, deselection is not gated by bLoaded.
        Select Case e.PageIndex
            Case 0 'Data Collected
                prvEquipmentDataCollectedDeselected()
            Case 1 'Gas Meter
                prvEquipmentGasMeterDeselected()
            Case 2 'Tank
                prvEquipmentTanksDeselected()
            Case 3 'Pumping Unit
                prvEquipmentPumpingUnitDeselected()
            Case 4 'Plunger
                prvEquipmentPlungerDeselected()
            Case 5 'Compressor
                prvEquipmentCompressorDeselected()
            Case 6 'Sub Pump
                prvEquipmentSubPumpDeselected()
            Case 7 'Well
                prvEquipmentWellDeselected()
            Case 8 'Notes
                prvEquipmentNotesDeselected()
            Case 9 'Other
                prvEquipmentOtherDeselected()
        End Select
        Dim iIndex As Integer
    End Sub

    Private Sub m_cboxWellTest_CheckedChanged(sender As Object, e As EventArgs) Handles m_cboxWellTest.CheckedChanged
        ' While the flag is off, checkbox changes do not affect the required-welltest group, which
        ' keeps its current visibility.
        If m_bIsEquipmentMenuActive Then
            m_gboxRequiredWelltest.Visible = m_cboxWellTest.Checked
        End If
    End Sub

    Private Sub gridEquipmentTanks_EditingControlShowing(ByVal sender As Object, ByVal e As  _
                DataGridViewEditingControlShowingEventArgs) Handles grdEquipTanks.EditingControlShowing

        ' Returns at once until the equipment menu flag is set, so no combo handlers are attached
        ' before then.
        If m_bIsEquipmentMenuActive = False Then
            Exit Sub
        End If
        ' Any exception, for example from a missing Type or CalcMethod column or a Nothing
        ' CurrentCell, is reported through Msg2 instead of being allowed to propagate.
        Try
            'Add the event handler to the combo-boxes.
            If Me.grdEquipTanks.CurrentCell.ColumnIndex = Me.grdEquipTanks.Columns("Type").Index Then
                'Retrieve the cell value
                m_gridEquipmentTanks_cboxType = TryCast(e.Control, ComboBox)

                ' TryCast yields Nothing when the editing control is not a ComboBox. The
                ' DataGridView reuses its editing control between cells, so removing the handler
                ' before adding it keeps only one subscription.
                If Not m_gridEquipmentTanks_cboxType Is Nothing Then
                    ' Add an event handler for the ComboBox control.
                    RemoveHandler m_gridEquipmentTanks_cboxType.SelectedIndexChanged, AddressOf prvTypeComboBox_SelectedIndexChanged
                    AddHandler m_gridEquipmentTanks_cboxType.SelectedIndexChanged, AddressOf prvTypeComboBox_SelectedIndexChanged
                End If
            ElseIf Me.grdEquipTanks.CurrentCell.ColumnIndex = Me.grdEquipTanks.Columns("CalcMethod").Index Then
                'Retrieve the cell value
                m_gridEquipmentTanks_cboxCalcMethod = TryCast(e.Control, ComboBox)

                ' Follows the same remove-then-add pattern for the calculation method column, so
                ' prvCalcMethodComboBox_SelectedIndexChanged fires only once for each change.
                If Not m_gridEquipmentTanks_cboxCalcMethod Is Nothing Then
                    'Add an event handler for the ComboBox control.
                    RemoveHandler m_gridEquipmentTanks_cboxCalcMethod.SelectedIndexChanged, AddressOf prvCalcMethodComboBox_SelectedIndexChanged
                    AddHandler m_gridEquipmentTanks_cboxCalcMethod.SelectedIndexChanged, AddressOf prvCalcMethodComboBox_SelectedIndexChanged
                End If
            End If
        Catch ex As Exception
            Msg2.ErrMsg(ex, sApp)
        End Try

    End Sub

End Class
