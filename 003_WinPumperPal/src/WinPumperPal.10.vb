' Manages daily compressor records and run-ticket entry on the main form. The two oil-change
' methods first make sure a compressor row exists for the property and date. They then carry that
' date forward into the property's compressor rows dated on or after it, so those rows show it as
' the latest change. prvEnableDailyCompressorControls sets what can be edited in the fuel and
' driver controls, based on the driver-type label and the current bound compressor row.
' prvHighlightRequiredForRunTicket resets every run-ticket input to its default look, then marks
' in yellow the fields the chosen ticket type requires.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports System.Security.AccessControl
Imports System.Windows.Forms
Imports System.Math
Imports Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters
Imports WinPumperPal.modMain
Imports DevExpress.XtraEditors
Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    Friend WithEvents m_txtRunTicketOpenGaugeInch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboRunTicketTankNumber As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboActualTicketDate As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtCompFuel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grpDailyCompressorDriverInfo As System.Windows.Forms.GroupBox
    Friend WithEvents btnCompAutofill As System.Windows.Forms.Button
    ''' <summary>
    ''' Used only to clear error marks on the run-ticket inputs when the required-field highlighting
    ''' is rebuilt.
    ''' </summary>
    Private WithEvents m_dxErrorProvider As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents txtOpenReading As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCloseReading As DevExpress.XtraEditors.TextEdit

#Region "Const"
#End Region

#Region " m_bDirty* - (All_Options)"
#End Region

#Region " m_bUpdating* - ()"
#End Region

#Region "Variables"
#End Region

#Region "General Form"
#Region "Event Handlers"

#End Region
#End Region
#Region "Routines - Friend (Main)"

#Region "Equipment - daily"
#Region "Compressor"

    ''' <summary>
    ''' Records an engine (driver) oil change and keeps CompressorDriverLastOilChange in step.
    ''' prvCompOilChangeAdd does the same for CompressorLastOilChange, so changes to one usually
    ''' belong in both.
    ''' </summary>
    Public Sub prvCompEngineOilChangeAdd(ByVal sPropertyNumber As Object, ByVal dtmOilChangeDate As Object)
        Try
            ' When prvCheckExisting finds no compressor row for this property and date, a cloned
            ' row is added and saved first, so it can be among the rows read back below.
            If Not prvCheckExisting("EquipmentCompressor", CStr(sPropertyNumber), CDate(dtmOilChangeDate), sConnString) Then
                prvAddCloneEquipmentCompressor(CStr(sPropertyNumber), CDate(dtmOilChangeDate))
                prvSaveEquipmentCompressor(False)
            End If

            'update last engine oil change for asset if needed
            Dim drEC As dsWinPumperPal.EquipmentCompressorRow = Nothing
            ' The forward update runs only when bDB is set. Otherwise only the add-and-save step
            ' above happens.
            If bDB Then
                Dim dtaEC As New EquipmentCompressorTableAdapter
                dtaEC.Connection.ConnectionString = sConnString
                Dim dtEC As New dsWinPumperPal.EquipmentCompressorDataTable
                ' Loads every compressor row for the property, whatever its date, and filters them
                ' in the loop.
                dtaEC.FillByPropNo(dtEC, CStr(sPropertyNumber))
                For Each drEC In dtEC
                    ' A row is updated only if it is dated on or after the change and its stored
                    ' last change is not later. Example: a change on day 10 updates rows dated day
                    ' 10 or later whose last change reads day 8. It leaves a row dated day 9, and
                    ' one whose last change already reads day 12.
                    If drEC.Item("Date") >= dtmOilChangeDate _
                            AndAlso MNDate(drEC.Item("CompressorDriverLastOilChange")) <= dtmOilChangeDate Then
                        drEC.Item("CompressorDriverLastOilChange") = dtmOilChangeDate
                    End If
                Next
                ' The adapter writes back only the rows the loop modified.
                dtaEC.Update(dtEC)
            End If
        Catch ex As Exception
            ' Errors are reported and swallowed, not rethrown. A failure during the update pass
            ' can leave the added row saved with the forward update undone.
            ErrMsg(ex, "")
        End Try
    End Sub

    Public Sub prvCompOilChangeAdd(ByVal sPropertyNumber As Object, ByVal dtmOilChangeDate As Object)
        Try
            If Not prvCheckExisting("EquipmentCompressor", CStr(sPropertyNumber), CDate(dtmOilChangeDate), sConnString) Then
                prvAddCloneEquipmentCompressor(CStr(sPropertyNumber), CDate(dtmOilChangeDate))
                prvSaveEquipmentCompressor(False)
            End If

            'update last compressor oil change for asset if needed
            Dim drEC As dsWinPumperPal.EquipmentCompressorRow = Nothing
            If bDB Then
                Dim dtaEC As New EquipmentCompressorTableAdapter
                dtaEC.Connection.ConnectionString = sConnString
                Dim dtEC As New dsWinPumperPal.EquipmentCompressorDataTable
                dtaEC.FillByPropNo(dtEC, CStr(sPropertyNumber))
                For Each drEC In dtEC
                    ' Same date rule as the engine oil-change pass, applied to the compressor's
                    ' own oil-change column.
                    If drEC.Item("Date") >= dtmOilChangeDate _
                            AndAlso MNDate(drEC.Item("CompressorLastOilChange")) <= dtmOilChangeDate Then
                        drEC.Item("CompressorLastOilChange") = dtmOilChangeDate
                    End If
                Next
                dtaEC.Update(dtEC)
            End If
        Catch ex As Exception
            ErrMsg(ex, "")
        End Try
    End Sub
#End Region

#Region "Clone"

    ''' <summary>
    ''' Sets fuel and driver-info editability from the driver type and the current compressor row.
    ''' It reads m_bsEquipmentCompressor.Current, so a bound row must be current when this is
    ''' called.
    ''' </summary>
    Private Sub prvEnableDailyCompressorControls()
        ' The tooltip is cleared first so a formula hint from an earlier GAS row does not carry
        ' over to other driver types.
        txtCompFuel.ToolTip = ""
        If bCompressorAllowAutofill Then btnCompAutofill.Visible = True Else btnCompAutofill.Visible = False

        ' Matching is on the exact label text. Any other spelling, including an empty label, falls
        ' to Case Else.
        Select Case Me.lblDailyCompressorDriverType.Text
            Case "ELECTRIC"
                grpDailyCompressorDriverInfo.Enabled = False
                ' An electric driver burns no fuel gas, so the value is blanked and locked along
                ' with the driver group.
                txtCompFuel.EditValue = ""
                txtCompFuel.Properties.ReadOnly = True
            Case "GAS"
                grpDailyCompressorDriverInfo.Enabled = True
                ' Metered fuel is typed in by the user. Unmetered fuel is read-only, and the
                ' tooltip explains how it is worked out. By the second formula, a rate of 48 with
                ' 6 hours downtime gives 48 * 18 / 24 = 36.
                If MNBln(m_bsEquipmentCompressor.Current("CompressorFuelMetered")) Then
                    'dont enable fuelcalc
                    txtCompFuel.Properties.ReadOnly = False
                    txtCompFuel.ToolTip = "Enter fuel in Mcfd"
                    txtCompFuel.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
                Else
                    txtCompFuel.Properties.ReadOnly = True
                    txtCompFuel.ToolTip = "Calculated [Fuel Gas Mcfd] = [Fuel Rate MMBtu/BHP-Hr] * Hp * (24 - Downtime) / [BTU Factor] " & vbCrLf & _
                        " or [Fuel Gas Mcfd] =  [Fuel Rate MCF] * (24 - Downtime) / 24"
                    txtCompFuel.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
                End If
            ' Unknown types leave everything editable. Only this branch sets Enabled, so a field
            ' disabled elsewhere is re-enabled only here.
            Case Else
                grpDailyCompressorDriverInfo.Enabled = True
                txtCompFuel.Enabled = True
                txtCompFuel.Properties.ReadOnly = False
        End Select

    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Rebuilds the required-field highlighting for a ticket type. Every case below only adds
    ''' yellow or disables fields, so the full reset that comes first is what undoes the previous
    ''' type's settings.
    ''' </summary>
    Public Sub prvHighlightRequiredForRunTicket(ByVal sTicketType As String)
        txtTicketNoRunTicket.BackColor = SystemColors.Window
        m_txtRunTicketOpenGaugeFeet.BackColor = SystemColors.Window
        m_txtRunTicketOpenGaugeInch.BackColor = SystemColors.Window
        m_txtRunTicketCloseGaugeFeet.BackColor = SystemColors.Window
        m_txtRunTicketCloseGaugeInch.BackColor = SystemColors.Window
        txtBblsOil.BackColor = SystemColors.Window

        txtBSaw.BackColor = SystemColors.Window
        txtObservedGrav.BackColor = SystemColors.Window
        txtObservedTemp.BackColor = SystemColors.Window
        txtOpenTemp.BackColor = SystemColors.Window
        txtCloseTemp.BackColor = SystemColors.Window

        cboRunTicketTankNumber.BackColor = SystemColors.Window
        cboActualTicketDate.BackColor = SystemColors.Window
        dtpTicketTime.BackColor = SystemColors.Window
        cboTicketType.BackColor = SystemColors.Window
        ' By default the tank-gauge panel is shown and the LACT meter panel is hidden. Only LACTD
        ' swaps them.
        pnlLACT.Visible = False
        pnlTnkGauges.Visible = True
        cboTransporter.BackColor = SystemColors.Window
        ' The transporter field is shown only when the option requires it. It is highlighted later
        ' under the same flag.
        If bOilRunRequireTransporter Then
            cboTransporter.Visible = True
            lblTransporter.Visible = True
        Else
            cboTransporter.Visible = False
            lblTransporter.Visible = False
        End If
        ' The WD group disables these fields. Re-enabling them here keeps them from staying
        ' disabled after switching to another type.
        txtBSaw.Enabled = True
        txtObservedGrav.Enabled = True
        txtObservedTemp.Enabled = True
        txtOpenTemp.Enabled = True
        txtCloseTemp.Enabled = True
        cboActualTicketDate.Enabled = True
        dtpTicketTime.Enabled = True
        ' Clears stale error marks from every field that any ticket type can highlight, including
        ' the LACT meter readings and meter factor.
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
        ' Both panels are placed at the same point, so the LACT panel takes the gauge panel's
        ' place when shown.
        Dim PnlLoc As New Point(85, 72)
        pnlTnkGauges.Location = PnlLoc
        Select Case sTicketType
                'Tank Information
                'Required for SA and FTS Tickets
            Case "SA", "FTS"
                cboTicketType.BackColor = Color.Yellow

                cboRunTicketTankNumber.BackColor = Color.Yellow
                txtTicketNoRunTicket.BackColor = Color.Yellow
                m_txtRunTicketOpenGaugeFeet.BackColor = Color.Yellow
                m_txtRunTicketOpenGaugeInch.BackColor = Color.Yellow
                m_txtRunTicketCloseGaugeFeet.BackColor = Color.Yellow
                m_txtRunTicketCloseGaugeInch.BackColor = Color.Yellow
                txtBblsOil.BackColor = Color.Yellow

                cboActualTicketDate.BackColor = Color.Yellow
                ' Quality details and ticket time are required only when bOilRunRequireDetails is
                ' set.
                If bOilRunRequireDetails Then
                    txtBSaw.BackColor = Color.Yellow
                    txtObservedGrav.BackColor = Color.Yellow
                    txtObservedTemp.BackColor = Color.Yellow
                    txtOpenTemp.BackColor = Color.Yellow
                    txtCloseTemp.BackColor = Color.Yellow
                    dtpTicketTime.BackColor = Color.Yellow
                End If
                If bOilRunRequireTransporter Then cboTransporter.BackColor = Color.Yellow
                'Tank Information
                'Required for CIO and RT Tickets
            Case "CIO", "RT"
                txtTicketNoRunTicket.BackColor = Color.Yellow
                cboRunTicketTankNumber.BackColor = Color.Yellow

                cboActualTicketDate.BackColor = Color.Yellow
                dtpTicketTime.BackColor = Color.Yellow
                cboTicketType.BackColor = Color.Yellow
                If bOilRunRequireTransporter Then cboTransporter.BackColor = Color.Yellow
                'Required for WD and OGD Tickets
            Case "WD", "OGD", "KKA", "TLO", "SP", "TON", "TOF", "MO", "SH"
                txtTicketNoRunTicket.BackColor = Color.Yellow
                m_txtRunTicketOpenGaugeFeet.BackColor = Color.Yellow
                m_txtRunTicketOpenGaugeInch.BackColor = Color.Yellow
                m_txtRunTicketCloseGaugeFeet.BackColor = Color.Yellow
                m_txtRunTicketCloseGaugeInch.BackColor = Color.Yellow
                txtBblsOil.BackColor = Color.Yellow

                cboRunTicketTankNumber.BackColor = Color.Yellow
                cboTicketType.BackColor = Color.Yellow
                cboTransporter.BackColor = SystemColors.Window
                txtBSaw.Enabled = False
                txtObservedGrav.Enabled = False
                txtObservedTemp.Enabled = False
                txtOpenTemp.Enabled = False
                txtCloseTemp.Enabled = False
                cboActualTicketDate.Enabled = False
                dtpTicketTime.Enabled = False

                txtBSaw.BackColor = SystemColors.Control
                txtObservedGrav.BackColor = SystemColors.Control
                txtObservedTemp.BackColor = SystemColors.Control
                txtOpenTemp.BackColor = SystemColors.Control
                txtCloseTemp.BackColor = SystemColors.Control
                cboActualTicketDate.BackColor = SystemColors.Control
                dtpTicketTime.BackColor = SystemColors.Control
                'Required for LACT
            Case "LACTD"
                pnlLACT.Location = PnlLoc
                pnlLACT.Visible = True
                pnlTnkGauges.Visible = False

                cboTicketType.BackColor = Color.Yellow
                cboRunTicketTankNumber.BackColor = Color.Yellow
                txtTicketNoRunTicket.BackColor = Color.Yellow
                txtBblsOil.BackColor = Color.Yellow
                cboActualTicketDate.BackColor = Color.Yellow
                txtOpenReading.BackColor = Color.Yellow
                txtCloseReading.BackColor = Color.Yellow
                If bOilRunRequireDetails Then
                    txtBSaw.BackColor = Color.Yellow
                    dtpTicketTime.BackColor = Color.Yellow
                End If
                If bOilRunRequireTransporter Then cboTransporter.BackColor = Color.Yellow
            ' An unrecognised type keeps the reset state, with the gauge panel shown and nothing
            ' highlighted.
            Case Else
        End Select
    End Sub

#End Region
End Class
