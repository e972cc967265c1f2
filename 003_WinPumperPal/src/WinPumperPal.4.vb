' Calculates a rod pump's efficiency for the selected daily well test and shows the inputs and
' results in a log viewer window, with the rounded percentage also written to a label on the form.
' The calculation takes oil and water rates from the lblBopd and lblBwpd labels and the pump
' geometry from the latest pumping-unit equipment record. A well test must be selected and those
' labels filled before it runs. A separate helper sorts producing-method codes into well methods
' and everything else.
Option Explicit On
Option Strict On

#Region " Imports "

Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.IO.Ports
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports System.Net.Mail


Imports DevComponents
Imports DevComponents.DotNetBar


Imports WinPumperPal.clsGlobal
Imports WinPumperPal.clsGlobal.enuFacilityManagementSource

Imports WinPumperPal.Util
Imports WinPumperPal.clsUtil
Imports WinPumperPal.clsDataBaseConvert
Imports WinPumperPal.clsDatabase
Imports WinPumperPal_DataAccessPkg
Imports Microsoft.Win32
Imports System.Configuration.ConfigurationSettings
Imports System.Data.SqlServerCe.SqlCeException


#End Region


Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the property number and lease name used only to build the log viewer title and email
    ''' subject, so they must be set before the efficiency calculation runs.
    ''' </summary>
    Private m_sPropertyNumber As String
    Private m_sLeaseName As String

    ''' <summary>
    ''' The rate labels feed the calculation; their text is parsed with cDbl2, so the displayed
    ''' value is the value used.
    ''' </summary>
    Friend WithEvents lblBwpd As System.Windows.Forms.Label
    Friend WithEvents lblBopd As System.Windows.Forms.Label

#Region "Pump Efficiency  - I"

    ' Eff=((Bopd+Bwpd)*100)/(0.4662123497927253*d^2/4*L*SPM)
    ' Bopd = Bopd
    ' Bwpd = Bwpd
    ' Total Fluid = Bopd + Bwpd BFPD
    ' d^2 = pump diameter inches squared (for 1 1/2" insert pumps if you use 1.5^2 that = 2.25 )
    ' L = Stroke length Inches
    ' SPM Stroke per minute
    Private Sub prvCalcPumpEfficiency()
        Try
            ' With no current well test row there is nothing to calculate, and the user gets an
            ' error message instead.
            Dim rowWellTest As DSWinPumperPal.DailyWellTestRow = prvGetCurrentDailyWellTestRow()

            If rowWellTest IsNot Nothing Then
                Dim rowPumping As DSWinPumperPal.EquipmentPumpingUnitRow

                ' Equipment is looked up by the test's property number and date, so the pumping
                ' unit in service at the test date sets the pump geometry.
                rowPumping = prvGetMostRecentEquipmentPumpingUnit(rowWellTest.PropertyNumber, rowWellTest._Date)
                If rowPumping IsNot Nothing Then
                    Dim dblDiameter As Double
                    Dim dblPumpFactor As Double
                    Dim dblPumpDisplacement As Double
                    Dim dblStrokePerMin As Double
                    Dim dblStrokeLength As Double

                    ' MNDbl converts each field, and a result of zero is treated below as a
                    ' missing entry.
                    dblDiameter = MNDbl(rowPumping("PumpingUnitPumpDiameter"))
                    dblStrokePerMin = MNDbl(rowPumping("PumpingUnitStrokePerMin"))
                    dblStrokeLength = MNDbl(rowPumping("PumpingUnitStrokeLength"))

                    Dim bValid As Boolean = True

                    ' The viewer opens before validation so that missing-field errors show in it;
                    ' each assignment to its Line properties is used as one output line, and an
                    ' empty string serves as a blank spacer.
                    Dim fLogViewer As frmLogViewer = New frmLogViewer

                    Dim sTitle As String = "Results of  Pump Efficiency Calculation"
                    fLogViewer.Title = sTitle
                    fLogViewer.LogFileSpec = sUserFolder & "PumpEff.txt"

                    fLogViewer.EmailAddress = ""
                    sTitle = sTitle & " for " & m_sLeaseName.Trim & "(" & m_sPropertyNumber.Trim & ")"
                    fLogViewer.EmailSubject = sTitle
                    fLogViewer.Width = 600
                    fLogViewer.Height = 400
                    fLogViewer.Show()

                    ' All three checks run independently, so every missing field is reported at
                    ' once rather than only the first.
                    If dblDiameter = 0 Then
                        fLogViewer.LineRed = "Error: Pump Diameter is required. Enter on the Equipment->Pumping Unit tab"
                        bValid = False
                    End If
                    If dblStrokePerMin = 0 Then
                        fLogViewer.LineRed = "Error: Strokes Per Minute is required. Enter on the Equipment->Pumping Unit tab"
                        bValid = False
                    End If
                    If dblStrokeLength = 0 Then
                        fLogViewer.LineRed = "Error: Stroke Length is required. Enter on the Equipment->Pumping Unit tab"
                        bValid = False
                    End If

                    If bValid Then
                        Dim dblTF As Double
                        Dim dblBopd As Double
                        Dim dblBwpd As Double
                        dblBopd = cDbl2(lblBopd.Text)
                        dblBwpd = cDbl2(lblBwpd.Text)

                        fLogViewer.Line = sTitle

                        fLogViewer.LineGreen = ""
                        fLogViewer.LineGreen = "--------------------  Input  --------------------"
                        fLogViewer.LineGreen = String.Format("Pump Diameter   : {0,8:f3}", dblDiameter)
                        fLogViewer.LineGreen = String.Format("Strokes Per Min : {0,8:f1}", dblStrokePerMin)
                        fLogViewer.LineGreen = String.Format("Stroke Length   : {0,8:f0}", dblStrokeLength)
                        fLogViewer.LineGreen = String.Format("Bopd            : {0,8:f1}", dblBopd)
                        fLogViewer.LineGreen = String.Format("Bwpd            : {0,8:f1}", dblBwpd)

                        Dim dblEfficiency As Double
                        dblTF = dblBopd + dblBwpd
                        ' Worked example: diameter 1.5 gives 0.4662123497927253 × 2.25 / 4 ≈
                        ' 0.2622. With a stroke length of 100 and 10 SPM, displacement is about
                        ' 262.2. Bopd 50 plus Bwpd 150 gives 200 total fluid, so efficiency is 200
                        ' × 100 / 262.2 ≈ 76.3.
                        dblPumpFactor = 0.4662123497927253 * Math.Pow(dblDiameter, 2) / 4
                        dblPumpDisplacement = dblPumpFactor * dblStrokeLength * dblStrokePerMin
                        dblEfficiency = dblTF * 100 / dblPumpDisplacement

                        ' N0 rounds to a whole percent, so the example shows "76" on the form
                        ' while the log reports 76.3.
                        lblPumpEfficiency.Text = dblEfficiency.ToString("N0")

                        ' A result over 100 is still shown on the label; the log only flags it as
                        ' a likely input error.
                        If dblEfficiency > 100 Then
                            fLogViewer.LineRed = ""
                            fLogViewer.LineRed = "Error : Pump Efficiency can not exceed 100%.  Check input parameters."
                        End If
                        fLogViewer.LineBlue = ""
                        fLogViewer.LineBlue = "--------------------  Output  --------------------"
                        fLogViewer.LineBlue = String.Format("Total Fluid       : {0,8:f1}", dblTF)
                        fLogViewer.LineBlue = String.Format("Pump Displacement : {0,8:f1}", dblPumpDisplacement)
                        fLogViewer.LineBlue = String.Format("Pump Efficiency   : {0,8:f1}", dblEfficiency)


                    Else
                        fLogViewer.LineRed = ""
                        fLogViewer.LineRed = "Pump Efficiency can not be calculated until errors are corrected"
                        ' The label is cleared so an earlier result is not left showing beside
                        ' invalid inputs.
                        lblPumpEfficiency.Text = ""
                    End If

                Else
                    Msg2.ErrMsg("Pumping Unit equipment specifications are required to calculate the pump efficiency", "")
                End If


            Else
                Msg2.ErrMsg("Welltest not selected", "")
            End If


        Catch ex As Exception
            ' Any exception in the lookup, parsing or display is reported through Msg2 rather than
            ' propagated.
            Msg2.ErrMsg(ex, "")
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Returns a Boolean boxed as Object. The input is trimmed and matched case-sensitively. Any of
    ''' the listed producing methods returns False, as do an empty string and "&lt;None&gt;", and
    ''' any other value returns True, so unknown codes count as facilities.
    ''' </summary>
    Public Function IsFacility(ByVal ProducingMethod As String) As Object

        Select Case ProducingMethod.Trim
            Case "FLOWING", "PUMPING", "PUMPINGE", "PUMPINGG", _
                "PLUNGER", "PLUNGERDS", "PLUNGERGLA", "HYDRAULIC", "GAS LIFT", _
                "SUB PUMP", "INTERMIT", "INJECTION", "SUPPLY"
                Return False
            Case "", "<None>"

                Return False
            Case Else
                Return True

        End Select


    End Function


End Class
