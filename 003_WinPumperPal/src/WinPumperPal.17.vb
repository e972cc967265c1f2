' Supports the daily gas meter part of the daily summary on the WinPumperPal form.
' prvDailyGasMeterSelected takes the current daily row and the equipment gas meter row loaded for
' its property and date. It copies meter settings into the daily row and derives downtime and
' sales time into shared fields. Then it calls prvEnableDailyGasMeterControls to lay out and color
' the inputs by chart type, and runs the rate calculation. prvCalculateLinearAndSqRoot reads
' m_dDailyGasMeterPatmAdd, m_dPlungerSalesTime and m_dWellheadDownTime, so the selection routine
' must set them before it runs. Deselecting saves the summary and clears
' m_bIsDailyGasMeterSelected.
#Region "Imports"

Imports System.Drawing.Color
Imports System.Math
Imports System.Data.SqlClient
Imports System.Management
Imports System.Object
Imports System.Data.OleDb
Imports System.Convert
Imports DevExpress.XtraEditors.Repository
Imports WinPumperPal.Calculation.WinPumperPal.Calculation
Imports Calculation.WinPumperPal.Calculation
Imports DevComponents.DotNetBar.Rendering
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal_DataAccessPkg.DSWinPumperPal
Imports WinPumperPal_DataAccessPkg.amDSWinPumperPalTableAdapters
Imports WinPumperPal_DataAccessPkg.amBuildSelectQuery
Imports System.Data.DataTable
Imports DevComponents
Imports System.Runtime.InteropServices
Imports DevComponents.DotNetBar.SuperGrid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports System.Drawing.Point
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid

Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraReports.UI


Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit.Services
Imports WinPumperPal_DataAccessPkg.DsWinPumperPalStaticTableAdapters
Imports WinPumperPal_DataAccessPkg.DataAccess.General
Imports DevExpress.Utils

#End Region

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form


#Region "Daily Summary"


    ''' <summary>
    ''' Runs when the gas meter section is selected: it refreshes the daily row from the meter
    ''' record, updates the downtime and sales time labels, sets up the controls and computes the
    ''' flow rate. Meters 2 and 3 are calculated at the end even when there is no current daily row.
    ''' </summary>
    Private Sub prvDailyGasMeterSelected()
        d("prvDailyGasMeterSelected")

        ' Hide the downtime and sales time labels and restore their normal color first, so values
        ' from a previously selected row never stay on screen; only the LINEAR and SQ ROOT branch
        ' shows them again.
        lblDailyGasMeterSalesTime.Visible = False
        lblDailyGasMeterSalesTime2.Visible = False

        lblDailyGasMeterDowntime.Visible = False
        lblDailyGasMeterDowntime2.Visible = False
        lblDailyGasMeterDowntimeNote.Visible = False

        lblDailyGasMeterDowntime.ForeColor = SystemColors.ControlText
        lblDailyGasMeterSalesTime.ForeColor = SystemColors.ControlText

        ' With no current daily row, only the meter 2 and 3 error clearing and calculation below
        ' run.
        Dim row As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()
        If row IsNot Nothing Then
            ' This load runs before prvGetCurrentEquipmentGasMeterRow, which then reads the
            ' current gas meter row for use in the rest of this method.
            prvLoadEquipmentGasMeterLast(row.PropertyNumber, row._Date)

            Dim gasMeter As DSWinPumperPal.EquipmentGasMeterRow = prvGetCurrentEquipmentGasMeterRow()

            If gasMeter IsNot Nothing Then

                ' A null atmospheric addition becomes 0, so the calculator always receives a
                ' number.
                If gasMeter.IsPatmAddNull Then
                    m_dDailyGasMeterPatmAdd = 0
                Else
                    m_dDailyGasMeterPatmAdd = gasMeter.PatmAdd
                End If

                ' Default for a missing HoursProduced: status "SI" gives 0 hours, any other status
                ' gives a full 24.
                If IsDBNull(row("HoursProduced")) Then
                    If MNStr(row("Status")) = "SI" Then
                        row("HoursProduced") = 0
                    Else
                        row("HoursProduced") = 24
                    End If
                End If

                ' Downtime is the complement of hours produced, e.g. HoursProduced 20 gives
                ' DowntimeHours 4, and m_dWellheadDownTime 4 is later passed to
                ' GasMeterCalculator.
                row("DowntimeHours") = 24 - MNDbl(row("HoursProduced"))
                m_dWellheadDownTime = (row("DowntimeHours"))

                ' Copy the meter's chart type, coefficient and plate size onto the daily row; a
                ' null on the meter is written as null, so an older value on the row is not left
                ' behind.
                row.GasChartType = gasMeter.GasMeterType

                If Not gasMeter.IsGasCoefficientNull Then
                    row.GasCoefficient = gasMeter.GasCoefficient
                Else
                    row.SetGasCoefficientNull()
                End If

                If Not gasMeter.IsGasPlateSizeNull Then
                    row.GasPlateSize = gasMeter.GasPlateSize
                Else
                    row.SetGasPlateSizeNull()
                End If


                ' The branch is chosen by the chart type label text, not by the GasMeterType value
                ' just copied to the row.
                If m_lblDailyGasMeterChartType.Text = "LINEAR" Or m_lblDailyGasMeterChartType.Text = "SQ ROOT" Then
                    Dim iSalesTimeCheckLease As Double

                    lblDailyGasMeterDowntime.Visible = True
                    lblDailyGasMeterDowntime.ForeColor = Blue
                    lblDailyGasMeterDowntime2.Visible = True
                    ' Shown with one decimal, e.g. 4 displays as "4.0"; the note appears only when
                    ' some downtime exists.
                    lblDailyGasMeterDowntime.Text = m_dWellheadDownTime.ToString("N1")
                    If m_dWellheadDownTime > 0 Then
                        lblDailyGasMeterDowntimeNote.Visible = True
                        lblDailyGasMeterDowntimeNote.Text = "Calculated gas rate has been reduced to take into account the Downtime"
                    End If

                    Dim strErrMsg = ""
                    ' A negative return is taken as "no sales time available" and falls back to a
                    ' full 24 hours below.
                    iSalesTimeCheckLease = prvGetDailyPlungerSalesTimeByLease(row.PropertyNumber, row._Date, strErrMsg)

                    ' Example: a return of 18 sets m_dPlungerSalesTime to 18, shows "18.0" and
                    ' displays the sales time note; a return of -1 gives 24.
                    If iSalesTimeCheckLease >= 0 Then
                        m_dPlungerSalesTime = iSalesTimeCheckLease
                    Else
                        m_dPlungerSalesTime = 24
                    End If
                    lblDailyGasMeterSalesTime.Visible = True
                    lblDailyGasMeterSalesTime.ForeColor = Blue
                    ' The downtime label was made blue above; it is reset here so that only the
                    ' sales time label stays highlighted.
                    lblDailyGasMeterDowntime.ForeColor = SystemColors.ControlText
                    lblDailyGasMeterSalesTime2.Visible = True
                    lblDailyGasMeterSalesTime.Text = m_dPlungerSalesTime.ToString("N1")
                    ' Sales time of 24 or more is reset to 0 after the label shows it, so the
                    ' calculator gets 0 while the label still reads "24.0". When both apply, this
                    ' note text replaces the downtime note.
                    If m_dPlungerSalesTime < 24 Then
                        lblDailyGasMeterDowntimeNote.Visible = True
                        lblDailyGasMeterDowntimeNote.Text = "Calculated gas rate has been reduced to take into account the Sales Time"
                    Else
                        m_dPlungerSalesTime = 0
                    End If
                End If

                ' Displacement meters prefill prior cumulative from earlier daily data; a negative
                ' result means none was found, so the box is blanked. Every other chart type also
                ' blanks it.
                If m_lblDailyGasMeterChartType.Text = "DISPLAC" Then
                    Dim dPriorCum As Double = prvGetPriorGasCumFromDailyByLease(row.PropertyNumber, row._Date)

                    If dPriorCum >= 0 Then
                        m_txtDailyGasMeterPriorCum.EditValue = dPriorCum
                    Else
                        m_txtDailyGasMeterPriorCum.Text = ""
                    End If

                Else
                    m_txtDailyGasMeterPriorCum.Text = ""
                End If

                ' Layout and enabled state are set before any values are computed. For DISPLAC
                ' this clears the temperature and differential boxes before prvCalculateDisplac
                ' runs.
                prvEnableDailyGasMeterControls(m_lblDailyGasMeterChartType.Text)
                m_bIsDailyGasMeterSelected = True

                'clear any error providers
                m_dxErrorProvider.SetError(m_txtDailyGasMeterLinePressure, Nothing)
                ' Clear validation marks from a previously selected row so they don't stick to
                ' this one.
                m_dxErrorProvider.SetError(m_txtDailyGasMeterDifferential, Nothing)
                m_dxErrorProvider.SetError(m_txtDailyGasMeterTemperature, Nothing)
                m_dxErrorProvider.SetError(m_txtDailyGasMeterMcfdFlow, Nothing)
                m_dxErrorProvider.SetError(m_txtDailyGasMeterCum, Nothing)
                m_dxErrorProvider.SetError(m_txtDailyGasMeterPriorCum, Nothing)
                m_dxErrorProvider.SetError(txtDailyGasMeterStaticRoots, Nothing)
                m_dxErrorProvider.SetError(txtDailyGasMeterDifferentialRoots, Nothing)
                'Calculate values
                Select Case m_lblDailyGasMeterChartType.Text
                    ' Chart type selects the rate routine. SQ ROOT first stores the meter's
                    ' LPRange and DiffRange in form fields. ELECT computes nothing, because its
                    ' rate box is entered directly.
                    Case "LINEAR"
                        prvCalculateLinearAndSqRoot()
                    Case "SQ ROOT"
                        m_dLPRange = MNDbl(gasMeter("LPRange"))
                        m_dDiffRange = MNDbl(gasMeter("DiffRange"))
                        prvCalculateLinearAndSqRoot()
                    Case "DISPLAC"
                        prvCalculateDisplac()
                    Case "ELECT"

                End Select

                ' The meter flags ShowSpot and ShowScada toggle the spot flow box with its label
                ' and the SCADA group.
                If MNBln(gasMeter("ShowSpot")) Then
                    m_txtDailyGasMeterSpotMcfdFlow.Visible = True
                    lblSpotMcfd.Visible = True
                Else
                    m_txtDailyGasMeterSpotMcfdFlow.Visible = False
                    lblSpotMcfd.Visible = False
                End If
                If MNBln(gasMeter("ShowScada")) Then
                    grpScada.Visible = True
                Else
                    grpScada.Visible = False
                End If
            End If
        End If

        'Clear any error providers
        m_dxErrorProvider.SetError(txtGasMeter2LinePres, Nothing)
        ' Error marks on meters 2 and 3 are cleared whether or not a daily row was found.
        m_dxErrorProvider.SetError(txtGasMeter2Differential, Nothing)
        m_dxErrorProvider.SetError(txtGasMeter2Rate, Nothing)
        m_dxErrorProvider.SetError(txtGasMeter3LinePres, Nothing)
        m_dxErrorProvider.SetError(txtGasMeter3Differential, Nothing)
        m_dxErrorProvider.SetError(txtGasMeter3Rate, Nothing)

        '...calculate gas meter 2 
        Dim strGasMeter2ChartType = lblGasMeter2ChartType.Text
        ' Only LINEAR is calculated for meters 2 and 3, passing the meter number; for ELECT the
        ' rate is typed in, so nothing is computed.
        Select Case strGasMeter2ChartType
            Case "LINEAR"
                prvCalculateLinearAndSqRoot2(2)
        End Select

        '...calculate gas meter 3 
        Dim strGasMeter3ChartType = lblGasMeter3ChartType.Text
        Select Case strGasMeter3ChartType
            Case "LINEAR"
                prvCalculateLinearAndSqRoot2(3)
        End Select

    End Sub
    ''' <summary>
    ''' Saving happens before the flag is cleared, so the save still runs while the section counts
    ''' as selected.
    ''' </summary>
    Private Sub prvDailyGasMeterDeselected()

        'save
        prvSaveDailySummary()

        m_bIsDailyGasMeterSelected = False

    End Sub
    ''' <summary>
    ''' Resets every daily gas meter input to a baseline and then adjusts it per chart type: yellow
    ''' marks a value the user is expected to enter, and Control color marks a disabled or computed
    ''' box. Enabled is not reset in the baseline, so each case sets it for the boxes it touches. An
    ''' unlisted chart type keeps whatever Enabled state the previous call left.
    ''' </summary>
    Private Sub prvEnableDailyGasMeterControls(ByVal strChartType As Object)
        m_txtDailyGasMeterLinePressure.BackColor = SystemColors.Window
        m_txtDailyGasMeterDifferential.BackColor = SystemColors.Window
        m_txtDailyGasMeterTemperature.BackColor = SystemColors.Window
        m_txtDailyGasMeterCum.BackColor = SystemColors.Window
        m_txtDailyGasMeterPriorCum.BackColor = SystemColors.Window
        m_txtDailyGasMeterMcfdFlow.BackColor = SystemColors.Window
        chkCalcGas.Visible = True

        ' ReadOnly and TabStop are restored here because the SQ ROOT case turns them off; without
        ' this they would stay locked after switching chart type.
        m_txtDailyGasMeterLinePressure.Properties.ReadOnly = False
        m_txtDailyGasMeterDifferential.Properties.ReadOnly = False

        m_txtDailyGasMeterLinePressure.TabStop = True
        m_txtDailyGasMeterDifferential.TabStop = True

        lblDailyGasMeterLinePressure.Text = "Line Pres :"
        lblDailyGasMeterDifferential.Text = "Differential :"

        ' Panel position and size are restored because SQ ROOT moves the panel to x=208 and
        ' DISPLAC shrinks its height to 32.
        pnlDailyGasMeter.Visible = True
        pnlDailyGasMeter.Location = New Point(107, 20)
        pnlDailyGasMeter.Size = New Size(133, 62)

        lblInH2O.Visible = True
        lblDegF.Visible = True
        pnlDailyGasMeterRoots.Visible = False
        pnlDailyGasMeterDisplacement.Visible = False
        lblDailyGasMeterDifferential.Visible = True
        lblDegF.Visible = True

        Select Case strChartType
            ' "<None>": all meter inputs are disabled and greyed, and differential, temperature
            ' and rate are cleared. The calculate checkbox is hidden since nothing can be
            ' computed. Line pressure text is left as is.
            Case "<None>"
                m_txtDailyGasMeterLinePressure.Enabled = False
                m_txtDailyGasMeterLinePressure.BackColor = SystemColors.Control
                m_txtDailyGasMeterMcfdFlow.Enabled = False
                m_txtDailyGasMeterDifferential.Enabled = False
                m_txtDailyGasMeterDifferential.BackColor = SystemColors.Control
                m_txtDailyGasMeterDifferential.Text = ""
                m_txtDailyGasMeterTemperature.Enabled = False
                m_txtDailyGasMeterTemperature.BackColor = SystemColors.Control
                m_txtDailyGasMeterTemperature.Text = ""
                m_txtDailyGasMeterMcfdFlow.BackColor = SystemColors.Control
                m_txtDailyGasMeterMcfdFlow.Text = ""
                m_txtDailyGasMeterMcfdFlow.Enabled = False
                chkCalcGas.Visible = False
            ' ELECT: line pressure and rate are the required entries. Differential and temperature
            ' are disabled and cleared, and the calculate option is hidden because the rate is
            ' entered directly.
            Case "ELECT"
                lblDailyGasMeterLinePressure.Text = "Line Pres :"
                lblDailyGasMeterDifferential.Text = "Differential :"

                m_txtDailyGasMeterLinePressure.Enabled = True
                m_txtDailyGasMeterLinePressure.BackColor = Yellow
                m_txtDailyGasMeterMcfdFlow.Enabled = True
                m_txtDailyGasMeterMcfdFlow.BackColor = Yellow
                m_txtDailyGasMeterDifferential.Enabled = False
                m_txtDailyGasMeterDifferential.BackColor = SystemColors.Control
                m_txtDailyGasMeterDifferential.Text = ""
                m_txtDailyGasMeterTemperature.Enabled = False
                m_txtDailyGasMeterTemperature.BackColor = SystemColors.Control
                m_txtDailyGasMeterTemperature.Text = ""
                chkCalcGas.Visible = False
            Case "LINEAR"
                m_txtDailyGasMeterLinePressure.Enabled = True
                m_txtDailyGasMeterDifferential.Enabled = True
                m_txtDailyGasMeterTemperature.Enabled = True
                ' With calculation on, pressure and differential are required and the rate box is
                ' disabled, because prvCalculateLinearAndSqRoot fills it. With calculation off,
                ' the rate itself becomes a required entry.
                If chkCalcGas.Checked Then
                    m_txtDailyGasMeterLinePressure.BackColor = Yellow
                    m_txtDailyGasMeterDifferential.BackColor = Yellow
                    m_txtDailyGasMeterMcfdFlow.BackColor = SystemColors.Control
                    m_txtDailyGasMeterMcfdFlow.Enabled = False
                Else
                    m_txtDailyGasMeterLinePressure.BackColor = Yellow
                    m_txtDailyGasMeterMcfdFlow.BackColor = Yellow
                    m_txtDailyGasMeterDifferential.BackColor = SystemColors.Window
                    m_txtDailyGasMeterTemperature.BackColor = SystemColors.Window
                    m_txtDailyGasMeterMcfdFlow.Enabled = True
                End If

            ' SQ ROOT loads its help text from the Help subfolder under sAppFolder, which is
            ' joined without a separator and so needs to end with one.
            Case "SQ ROOT"

                'load help file
                rtfDailyGasMeterHelp.LoadDocument(sAppFolder & "Help\Gas Meter - Square Root.rtf", DevExpress.XtraRichEdit.DocumentFormat.Rtf)

                lblDailyGasMeterLinePressure.Text = "Static Roots :"
                lblDailyGasMeterDifferential.Text = "Diff Roots :"

                'Static Roots/Diff Roots always must be entered
                m_txtDailyGasMeterLinePressure.BackColor = SystemColors.Control
                m_txtDailyGasMeterDifferential.BackColor = SystemColors.Control

                m_txtDailyGasMeterLinePressure.Enabled = True
                m_txtDailyGasMeterDifferential.Enabled = True
                m_txtDailyGasMeterTemperature.Enabled = True

                ' The pressure and differential boxes become read-only and leave the tab order;
                ' the values used for the calculation are entered in the roots panel instead.
                m_txtDailyGasMeterLinePressure.Properties.ReadOnly = True
                m_txtDailyGasMeterDifferential.Properties.ReadOnly = True

                m_txtDailyGasMeterLinePressure.TabStop = False
                m_txtDailyGasMeterDifferential.TabStop = False

                'turn on roots part of pnlDailyGasMeter
                'turn off psi part of pnlDailyGasMeter
                If chkCalcGas.Checked Then
                    txtDailyGasMeterStaticRoots.BackColor = Yellow
                    txtDailyGasMeterDifferentialRoots.BackColor = Yellow
                    m_txtDailyGasMeterMcfdFlow.BackColor = SystemColors.Control
                    m_txtDailyGasMeterMcfdFlow.Enabled = False
                Else
                    txtDailyGasMeterStaticRoots.BackColor = Yellow
                    txtDailyGasMeterDifferentialRoots.BackColor = SystemColors.Window
                    m_txtDailyGasMeterMcfdFlow.BackColor = Yellow
                    m_txtDailyGasMeterMcfdFlow.Enabled = True
                End If
                ' Place the roots panel at x=108 and shift the main panel right to x=208 to make
                ' room for it.
                pnlDailyGasMeterRoots.Visible = True
                pnlDailyGasMeterRoots.Location = New Point(108, 20)
                pnlDailyGasMeter.Location = New Point(208, 20)

            ' DISPLAC: with calculation on, the current and prior cumulative readings are required
            ' and the rate is computed. With calculation off, the cumulative boxes are disabled
            ' and the rate is entered.
            Case "DISPLAC"
                rtfDailyGasMeterHelp.Text = "Displacement Meter"
                pnlDailyGasMeterDisplacement.Location = New Point(9, 50)
                pnlDailyGasMeter.Size = New Size(133, 32)
                lblDailyGasMeterDifferential.Visible = False
                m_txtDailyGasMeterLinePressure.Enabled = True
                m_txtDailyGasMeterLinePressure.BackColor = Yellow
                m_txtDailyGasMeterDifferential.Enabled = False
                m_txtDailyGasMeterDifferential.BackColor = SystemColors.Control
                m_txtDailyGasMeterDifferential.Text = ""
                m_txtDailyGasMeterTemperature.Enabled = False
                m_txtDailyGasMeterTemperature.BackColor = SystemColors.Control
                m_txtDailyGasMeterTemperature.Text = ""
                If chkCalcGas.Checked Then
                    m_txtDailyGasMeterCum.Enabled = True
                    m_txtDailyGasMeterPriorCum.Enabled = True
                    m_txtDailyGasMeterCum.BackColor = Yellow
                    m_txtDailyGasMeterPriorCum.BackColor = Yellow
                    m_txtDailyGasMeterMcfdFlow.BackColor = SystemColors.Control
                    m_txtDailyGasMeterMcfdFlow.Enabled = False
                Else
                    m_txtDailyGasMeterCum.Enabled = False
                    m_txtDailyGasMeterPriorCum.Enabled = False
                    m_txtDailyGasMeterCum.BackColor = SystemColors.Window
                    m_txtDailyGasMeterPriorCum.BackColor = SystemColors.Window
                    m_txtDailyGasMeterMcfdFlow.BackColor = Yellow
                    m_txtDailyGasMeterMcfdFlow.Enabled = True
                End If

                pnlDailyGasMeter.Visible = True
                pnlDailyGasMeterDisplacement.Visible = True
                pnlDailyGasMeterRoots.Visible = False
                lblDegF.Visible = False

        End Select

        'Gas meter 2
        Dim strGasMeter2ChartType = lblGasMeter2ChartType.Text
        ' Meter 2 follows its own chart type label: LINEAR needs pressure and differential and
        ' computes the rate, while ELECT needs pressure and rate. A "BUYBACK" use shows the same
        ' inputs in the normal white instead of yellow.
        Dim strGasMeter2Use = lblGasMeter2Use.Text
        Select Case strGasMeter2ChartType
            Case "LINEAR"
                If strGasMeter2Use = "BUYBACK" Then
                    txtGasMeter2LinePres.BackColor = SystemColors.Window
                    txtGasMeter2Differential.BackColor = SystemColors.Window
                Else
                    txtGasMeter2LinePres.BackColor = Yellow
                    txtGasMeter2Differential.BackColor = Yellow
                End If
                txtGasMeter2Rate.BackColor = SystemColors.Control
                txtGasMeter2LinePres.Enabled = True
                txtGasMeter2Differential.Enabled = True
                txtGasMeter2Rate.Enabled = False
                grpGasMeter2.Visible = True
            Case "ELECT"
                If strGasMeter2Use = "BUYBACK" Then
                    txtGasMeter2LinePres.BackColor = SystemColors.Window
                    txtGasMeter2Rate.BackColor = SystemColors.Window
                Else
                    txtGasMeter2LinePres.BackColor = Yellow
                    txtGasMeter2Rate.BackColor = Yellow
                End If
                txtGasMeter2Differential.BackColor = SystemColors.Control
                txtGasMeter2LinePres.Enabled = True
                txtGasMeter2Differential.Enabled = False
                txtGasMeter2Rate.Enabled = True
                grpGasMeter2.Visible = True
            ' Any other meter 2 chart type, including an empty label, disables its inputs and
            ' hides the whole group.
            Case Else
                txtGasMeter2LinePres.BackColor = SystemColors.Control
                txtGasMeter2Differential.BackColor = SystemColors.Control
                txtGasMeter2Rate.BackColor = SystemColors.Control
                txtGasMeter2LinePres.Enabled = False
                txtGasMeter2Differential.Enabled = False
                txtGasMeter2Rate.Enabled = False
                grpGasMeter2.Visible = False
        End Select

        'Gas meter 3
        Dim strGasMeter3ChartType = lblGasMeter3ChartType.Text
        Dim strGasMeter3Use = lblGasMeter3Use.Text
        ' Meter 3 uses the same rules as meter 2, driven by its own chart type and use labels.
        Select Case strGasMeter3ChartType
            Case "LINEAR"
                If strGasMeter3Use = "BUYBACK" Then
                    txtGasMeter3LinePres.BackColor = SystemColors.Window
                    txtGasMeter3Differential.BackColor = SystemColors.Window
                Else
                    txtGasMeter3LinePres.BackColor = Yellow
                    txtGasMeter3Differential.BackColor = Yellow
                End If
                txtGasMeter3Rate.BackColor = SystemColors.Control
                txtGasMeter3LinePres.Enabled = True
                txtGasMeter3Differential.Enabled = True
                txtGasMeter3Rate.Enabled = False
                grpGasMeter3.Visible = True
            Case "ELECT"
                If strGasMeter3Use = "BUYBACK" Then
                    txtGasMeter3LinePres.BackColor = SystemColors.Window
                    txtGasMeter3Rate.BackColor = SystemColors.Window
                Else
                    txtGasMeter3LinePres.BackColor = Yellow
                    txtGasMeter3Rate.BackColor = Yellow
                End If
                txtGasMeter3Differential.BackColor = SystemColors.Control
                txtGasMeter3LinePres.Enabled = True
                txtGasMeter3Differential.Enabled = False
                txtGasMeter3Rate.Enabled = True
                grpGasMeter3.Visible = True
            Case Else
                txtGasMeter3LinePres.BackColor = SystemColors.Control
                txtGasMeter3Differential.BackColor = SystemColors.Control
                txtGasMeter3Rate.BackColor = SystemColors.Control
                txtGasMeter3LinePres.Enabled = False
                txtGasMeter3Differential.Enabled = False
                txtGasMeter3Rate.Enabled = False
                grpGasMeter3.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Computes the daily flow rate into the rate box. A coefficient of 0 or less does nothing at
    ''' all, so the box keeps its previous text. The calculator is built from the coefficient label
    ''' and the three fields set in prvDailyGasMeterSelected, so calling this before selection uses
    ''' whatever values those fields last held.
    ''' </summary>
    Private Sub prvCalculateLinearAndSqRoot()
        Dim dCoef As Decimal = cDbl2(m_lblDailyGasMeterCoefficient.Text)
        If dCoef > 0 Then
            Dim calculator As New GasMeterCalculator(dCoef, m_dDailyGasMeterPatmAdd, m_dPlungerSalesTime, m_dWellheadDownTime)
            Select Case m_lblDailyGasMeterChartType.Text
                Case "LINEAR"
                    ' All three conditions are joined with And, not AndAlso, so each is evaluated
                    ' every time. Temperature is not required to be filled and is converted as is.
                    If Not IsNothing2(m_txtDailyGasMeterLinePressure.Text) And _
                        Not IsNothing2(m_txtDailyGasMeterDifferential.Text) And _
                        chkCalcGas.Checked = True Then
                        Dim dLinePres As Decimal = cDbl2(m_txtDailyGasMeterLinePressure.Text)
                        Dim dDiff As Decimal = cDbl2(m_txtDailyGasMeterDifferential.Text)
                        Dim dTemp As Double = cDbl2(m_txtDailyGasMeterTemperature.Text)
                        ' The result of Calculate is written straight into the rate box's Text;
                        ' the two trailing arguments are always 0 here.
                        m_txtDailyGasMeterMcfdFlow.Text = calculator.Calculate(EChartType.Linear, dLinePres, dDiff, dTemp, 0D, 0D)
                    Else
                        ' A missing input clears the rate only when calculation is on; with
                        ' calculation off, a rate the user typed is left untouched.
                        If chkCalcGas.Checked = True Then
                            m_txtDailyGasMeterMcfdFlow.Text = ""
                        End If
                    End If

                ' SQ ROOT reads the static and differential roots boxes, not the line pressure and
                ' differential boxes used by LINEAR.
                Case "SQ ROOT"
                    If Not IsNothing2(txtDailyGasMeterStaticRoots.Text) And _
                        Not IsNothing2(txtDailyGasMeterDifferentialRoots.Text) And _
                        chkCalcGas.Checked = True Then
                        Dim dRoots As Decimal = cDbl2(txtDailyGasMeterStaticRoots.Text)
                        Dim dDiffRoots As Decimal = cDbl2(txtDailyGasMeterDifferentialRoots.Text)
                        Dim dTemp As Double = cDbl2(m_txtDailyGasMeterTemperature.Text)
                        m_txtDailyGasMeterMcfdFlow.Text = calculator.Calculate(EChartType.SqRoot, dRoots, dDiffRoots, dTemp, 0D, 0D)
                    Else
                        If chkCalcGas.Checked = True Then
                            m_txtDailyGasMeterMcfdFlow.Text = ""
                        End If
                    End If
            End Select
        End If
    End Sub

#End Region

End Class
