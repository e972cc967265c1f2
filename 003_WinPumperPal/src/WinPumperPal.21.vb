' Saves and reloads the per-type equipment tables of the shared dataset m_dsWinPumperPal through
' typed table adapters, works out a gas orifice meter coefficient from the form's fields, sets
' which compressor controls can be used, and saves lease rows. Every database step runs only when
' bDB is set, and each call makes a new adapter whose connection string is set from sConnString
' before use. The save methods push pending edits from their binding source into the table, check
' for changes, and then either write them or reload the stored rows for m_sPropertyNumber and
' m_dtmDate. The choice goes through the shared modMain.r. The load methods clear a table before
' filling it, and the coefficient calculation reports its inputs, errors and results to a log
' viewer window while writing the coefficient back into the form.
Imports DevExpress.XtraEditors
Imports System.Data.SqlServerCe
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters
Imports WinPumperPal_DataAccessPkg.modMain

Partial Public Class WinPumperPal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plunger save: EndEdit must come first so a value still being typed in a bound control
    ''' reaches EquipmentPlunger before GetChanges looks at it. GetChanges returns Nothing when no
    ''' row was added, changed or deleted, so nothing is asked or written in that case. With
    ''' bSavePrompt False the answer is forced to Yes and changes are written without asking.
    ''' </summary>
    Private Sub prvSaveEquipmentPlunger(ByVal bSavePrompt As Boolean)
        If bDB Then
            Dim taEquipmentPlunger As EquipmentPlungerTableAdapter = New EquipmentPlungerTableAdapter
            taEquipmentPlunger.Connection.ConnectionString = sConnString

            m_bsEquipmentPlunger.EndEdit()
            If m_dsWinPumperPal.EquipmentPlunger.GetChanges IsNot Nothing Then
                If bSavePrompt Then
                    ' The answer is kept in the shared modMain.r, which the next line reads, so
                    ' nothing may reset modMain.r between these two statements.
                    modMain.r = Msg2.YesNoQuestionMsg("Want to save equipment?", modMain.sApp, MessageBoxDefaultButton.Button1)
                Else
                    modMain.r = System.Windows.Forms.DialogResult.Yes
                End If

                If modMain.r = System.Windows.Forms.DialogResult.Yes Then
                    ' Update sends the added, changed and deleted rows of the whole
                    ' EquipmentPlunger table to the database.
                    taEquipmentPlunger.Update(m_dsWinPumperPal.EquipmentPlunger)
                Else
                    'get original values
                    taEquipmentPlunger.FillByID(m_dsWinPumperPal.EquipmentPlunger, m_sPropertyNumber, m_dtmDate)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same flow as the plunger save, applied to EquipmentCompressor through
    ''' m_bsEquipmentCompressor. The change set in dtChanges is used only to test for Nothing;
    ''' Update is still given the full table.
    ''' </summary>
    Private Sub prvSaveEquipmentCompressor(ByVal bSavePrompt As Boolean)
        If bDB Then
            Dim taEquipmentCompressor As EquipmentCompressorTableAdapter = New EquipmentCompressorTableAdapter
            taEquipmentCompressor.Connection.ConnectionString = sConnString

            m_bsEquipmentCompressor.EndEdit()
            Dim dtChanges As DataTable = m_dsWinPumperPal.EquipmentCompressor.GetChanges
            If dtChanges IsNot Nothing Then

                If bSavePrompt Then
                    modMain.r = Msg2.YesNoQuestionMsg("Want to save equipment?", modMain.sApp, MessageBoxDefaultButton.Button1)
                Else
                    modMain.r = System.Windows.Forms.DialogResult.Yes
                End If

                If modMain.r = System.Windows.Forms.DialogResult.Yes Then
                    taEquipmentCompressor.Update(m_dsWinPumperPal.EquipmentCompressor)
                Else
                    'get original values
                    taEquipmentCompressor.FillByID(m_dsWinPumperPal.EquipmentCompressor, m_sPropertyNumber, m_dtmDate)

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same prompt-or-force flow for EquipmentSubPump through m_bsEquipmentSubPump. When
    ''' the user answers No, the rows are reloaded with FillByID.
    ''' </summary>
    Private Sub prvSaveEquipmentSubPump(ByVal bSavePrompt As Boolean)
        If bDB Then
            Dim taEquipmentSubPump As EquipmentSubPumpTableAdapter = New EquipmentSubPumpTableAdapter
            taEquipmentSubPump.Connection.ConnectionString = sConnString

            m_bsEquipmentSubPump.EndEdit()
            If m_dsWinPumperPal.EquipmentSubPump.GetChanges IsNot Nothing Then

                If bSavePrompt Then
                    modMain.r = Msg2.YesNoQuestionMsg("Want to save equipment?", modMain.sApp, MessageBoxDefaultButton.Button1)
                Else
                    modMain.r = System.Windows.Forms.DialogResult.Yes
                End If

                If modMain.r = System.Windows.Forms.DialogResult.Yes Then
                    taEquipmentSubPump.Update(m_dsWinPumperPal.EquipmentSubPump)
                Else
                    'get original values
                    taEquipmentSubPump.FillByID(m_dsWinPumperPal.EquipmentSubPump, m_sPropertyNumber, m_dtmDate)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same flow for EquipmentWell. A False bSavePrompt writes without asking, and a True
    ''' one lets the user discard the edits by reloading.
    ''' </summary>
    Private Sub prvSaveEquipmentWell(ByVal bSavePrompt As Boolean)
        If bDB Then
            Dim taEquipmentWell As EquipmentWellTableAdapter = New EquipmentWellTableAdapter
            taEquipmentWell.Connection.ConnectionString = sConnString

            m_bsEquipmentWell.EndEdit()
            If m_dsWinPumperPal.EquipmentWell.GetChanges IsNot Nothing Then

                If bSavePrompt Then
                    modMain.r = Msg2.YesNoQuestionMsg("Want to save equipment?", modMain.sApp, MessageBoxDefaultButton.Button1)
                Else
                    modMain.r = System.Windows.Forms.DialogResult.Yes
                End If

                If modMain.r = System.Windows.Forms.DialogResult.Yes Then
                    taEquipmentWell.Update(m_dsWinPumperPal.EquipmentWell)
                Else
                    'get original values
                    taEquipmentWell.FillByID(m_dsWinPumperPal.EquipmentWell, m_sPropertyNumber, m_dtmDate)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same flow for EquipmentOther through m_bsEquipmentOther. It reads and writes the
    ''' shared modMain.r just like the other save methods.
    ''' </summary>
    Private Sub prvSaveEquipmentOther(ByVal bSavePrompt As Boolean)
        If bDB Then
            Dim taEquipmentOther As EquipmentOtherTableAdapter = New EquipmentOtherTableAdapter
            taEquipmentOther.Connection.ConnectionString = sConnString

            m_bsEquipmentOther.EndEdit()
            If m_dsWinPumperPal.EquipmentOther.GetChanges IsNot Nothing Then

                If bSavePrompt Then
                    modMain.r = Msg2.YesNoQuestionMsg("Want to save equipment?", modMain.sApp, MessageBoxDefaultButton.Button1)
                Else
                    modMain.r = System.Windows.Forms.DialogResult.Yes
                End If

                If modMain.r = System.Windows.Forms.DialogResult.Yes Then
                    taEquipmentOther.Update(m_dsWinPumperPal.EquipmentOther)
                Else
                    'get original values
                    taEquipmentOther.FillByID(m_dsWinPumperPal.EquipmentOther, m_sPropertyNumber, m_dtmDate)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing first makes sure rows from an earlier property do not stay next to the newly loaded
    ''' ones. Which rows FillLastByID picks for the given property and date is decided by the
    ''' adapter's query. The other load methods below follow this same clear-then-fill order.
    ''' </summary>
    Private Sub prvLoadEquipmentDataCollectedLast(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim ta As EquipmentDataCollectedTableAdapter = New EquipmentDataCollectedTableAdapter
            ta.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentDataCollected.Clear()
            ta.FillLastByID(m_dsWinPumperPal.EquipmentDataCollected, sPropertyNumber, dtmDate)
        End If
    End Sub
    ''' <summary>
    ''' Reloads EquipmentGasMeter for the given property and date, after clearing whatever the table
    ''' held before.
    ''' </summary>
    Private Sub prvLoadEquipmentGasMeterLast(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim ta As EquipmentGasMeterTableAdapter = New EquipmentGasMeterTableAdapter
            ta.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentGasMeter.Clear()
            ta.FillLastByID(m_dsWinPumperPal.EquipmentGasMeter, sPropertyNumber, dtmDate)
        End If
    End Sub
    ''' <summary>
    ''' Reloads EquipmentPumpingUnit in the same clear-then-FillLastByID order.
    ''' </summary>
    Private Sub prvLoadEquipmentPumpingUnitLast(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim ta As EquipmentPumpingUnitTableAdapter = New EquipmentPumpingUnitTableAdapter
            ta.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentPumpingUnit.Clear()
            ta.FillLastByID(m_dsWinPumperPal.EquipmentPumpingUnit, sPropertyNumber, dtmDate)
        End If
    End Sub
    ''' <summary>
    ''' Uses the same clear-then-fill order for EquipmentPlunger. It takes the property and date as
    ''' parameters and does not use the m_sPropertyNumber and m_dtmDate fields that the save methods
    ''' use.
    ''' </summary>
    Private Sub prvLoadEquipmentPlungerLast(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim ta As EquipmentPlungerTableAdapter = New EquipmentPlungerTableAdapter
            ta.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentPlunger.Clear()
            ta.FillLastByID(m_dsWinPumperPal.EquipmentPlunger, sPropertyNumber, dtmDate)
        End If
    End Sub
    ''' <summary>
    ''' Reloads EquipmentCompressor for the given property and date.
    ''' </summary>
    Private Sub prvLoadEquipmentCompressorLast(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim ta As EquipmentCompressorTableAdapter = New EquipmentCompressorTableAdapter
            ta.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentCompressor.Clear()
            ta.FillLastByID(m_dsWinPumperPal.EquipmentCompressor, sPropertyNumber, dtmDate)
        End If
    End Sub
    ''' <summary>
    ''' Reloads EquipmentSubPump for the given property and date.
    ''' </summary>
    Private Sub prvLoadEquipmentSubPumpLast(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim ta As EquipmentSubPumpTableAdapter = New EquipmentSubPumpTableAdapter
            ta.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentSubPump.Clear()
            ta.FillLastByID(m_dsWinPumperPal.EquipmentSubPump, sPropertyNumber, dtmDate)
        End If
    End Sub
    ''' <summary>
    ''' Reloads EquipmentWell for the given property and date.
    ''' </summary>
    Private Sub prvLoadEquipmentWellLast(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim ta As EquipmentWellTableAdapter = New EquipmentWellTableAdapter
            ta.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentWell.Clear()
            ta.FillLastByID(m_dsWinPumperPal.EquipmentWell, sPropertyNumber, dtmDate)
        End If
    End Sub
    ''' <summary>
    ''' Reloads EquipmentOther for the given property and date.
    ''' </summary>
    Private Sub prvLoadEquipmentOtherLast(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim ta As EquipmentOtherTableAdapter = New EquipmentOtherTableAdapter
            ta.Connection.ConnectionString = sConnString

            m_dsWinPumperPal.EquipmentOther.Clear()
            ta.FillLastByID(m_dsWinPumperPal.EquipmentOther, sPropertyNumber, dtmDate)
        End If
    End Sub

    ''' <summary>
    ''' Checks the form's meter inputs one after another and lists every failure at once, because
    ''' bError only builds up and never stops the checks. Only when no check failed does it call
    ''' PetroCalc to get the flow constant C, then write the coefficient and the calculated rate
    ''' back into the form. When any check fails, those two output boxes are emptied.
    ''' </summary>
    Public Sub CalcGasMeterCoef()

        Dim Fb As Double
        Dim Beta As Double
        Dim bAdvanced As Boolean
        Dim bError As Boolean

        Dim sChartType As String

        ' Appending "" turns a Nothing Text into an empty string, so the Select Case comparisons
        ' below never see Nothing.
        Dim sChart As String = cboEquipGasMeterType.Text & ""

        Dim lpBase As Single
        Dim tempBase As Single
        Dim lpAtm As Single

        Dim sMeterType As String
        Dim sPresType As String

        Dim lpRange As Single
        Dim dpRange As Single
        Dim dp As Single
        Dim Y As Double
        Dim lp As Single
        Dim t As Single
        Dim temp As Single
        Dim Fg As Double
        Dim Fpv As Double
        Dim Fr As Double
        Dim Fpb As Double
        Dim Ftb As Double
        Dim Ftf As Double
        Dim FmpvX As Double
        Dim Ev As Double
        Dim Cd As Double
        Dim gravity As Single
        Dim CO2 As Single
        Dim N2 As Single
        Dim H2S As Single
        Dim Hv As Single
        Dim gtl As Single
        Dim Full As Single
        Dim TubeDiaSqrd As Single
        Dim PlateDiaSqrd As Single
        Dim TubeDia As Single, PlateSize As Single, TapType As String

        Dim C As Single
        Dim Z As Single
        Dim Qmcfd As Double

        ' M keeps the value 0 unless the chart is "SQ ROOT".
        Dim M As Single = 0

        lp = cSng2(txtEquipGasMeterLinePres.Text)
        dp = cSng2(txtEquipGasMeterDiff.Text)
        temp = cSng2(txtEquipGasMeterTempAvg.Text)
        ' A zero flowing temperature is replaced with 60 degrees F, so the 40 to 250 range check
        ' below passes.
        If temp = 0 Then
            temp = 60
        End If

        lpAtm = 14.7

        ' bSquareRoot is True only when the calculation type text is exactly "SIMPLE"; any other
        ' text, blank included, takes the advanced path.
        Dim bSquareRoot As Boolean = (cboEquipGasMeterCalcType.Text = "SIMPLE")


        ' These fixed codes are passed unchanged to PetroCalc.ZFactor and
        ' PetroCalc.OrificeFlowConstant.
        sMeterType = "M"
        sPresType = "W"
        sChartType = "S"

        ' The viewer is shown before the calculation starts, and each assignment to its Line,
        ' LineGreen, LineRed or LineBlue property below adds one report line.
        Dim f As frmLogViewer = New frmLogViewer
        Dim sTitle As String = "Results of Gas Meter Coefficient Calculation"
        f.Title = sTitle
        f.LogFileSpec = modMain.sUserFolder & "GasMeterCoef.txt"
        f.EmailAddress = ""
        sTitle = sTitle & " for " & m_sLeaseName.Trim & "(" & m_sPropertyNumber.Trim & ")"
        f.EmailSubject = sTitle
        f.Width = 600
        f.Height = 600

        f.Show()
        f.Line = sTitle
        f.LineGreen = ""

        ' Each failed check below sets bError to True, and no check clears it again.
        bError = False

        f.LineGreen = "--------------------  Input  --------------------"

        f.LineGreen = String.Format("Chart Type      : {0,8}", sChart)
        If bSquareRoot Then
            f.LineGreen = "Calculation Type:   SIMPLE"
        Else
            f.LineGreen = "Calculation Type: ADVANCED"
        End If


        TapType = cboEquipGasMeterTapType.Text
        f.LineGreen = String.Format("Tap Type        : {0,8}", TapType)
        If IsNothing2(TapType) Then
            f.LineRed = ""
            f.LineRed = "Error : Tap Type is required"
            bError = True
        End If

        TubeDia = cSng2(txtEquipGasMeterTubeDia.Text)
        f.LineGreen = String.Format("Meter Tube Dia  : {0,8:f3}", TubeDia)
        If TubeDia = 0 Then
            f.LineRed = ""
            f.LineRed = "Error : Meter Tube Dia is required"
            bError = True
        End If

        PlateSize = cSng2(txtEquipGasMeterPlateSize.Text)
        f.LineGreen = String.Format("Plate Size      : {0,8:f3}", PlateSize)
        If PlateSize = 0 Then
            f.LineRed = ""
            f.LineRed = "Error : Plate Size is required"
            bError = True
        End If
        ' A plate equal to the tube diameter is allowed, but a 2.5 plate in a 2.067 tube is
        ' flagged.
        If PlateSize > TubeDia Then
            f.LineRed = ""
            f.LineRed = "Error : Plate Size can not be greater than Meter Tube Dia"
            bError = True
        End If


        lpBase = cSng2(txtEquipGasMeterPresBase.Text)
        f.LineGreen = String.Format("Pres Base       : {0,8:f1}", lpBase)
        ' The limits are inclusive: a value of 14.73 passes, while an empty field that converts to
        ' 0 fails.
        If lpBase < 14 Or lpBase > 16 Then
            f.LineRed = ""
            f.LineRed = "Error : Pres Base is required and must be between 14 and 16"
            bError = True
        End If

        tempBase = cSng2(txtEquipGasMeterTempBase.Text)
        f.LineGreen = String.Format("Temp Base       : {0,8:f1}", tempBase)
        If tempBase < 40 Or tempBase > 90 Then
            f.LineRed = ""
            f.LineRed = "Error : Temp Base is required and must be between 40 and 90"
            bError = True
        End If


        lpRange = cSng2(txtEquipGasMeterLPRange.Text)
        dpRange = cSng2(txtEquipGasMeterDiffRange.Text)

        ' The LP and Diff ranges are only shown and required for "SQ ROOT" charts, because only
        ' those use them to compute M below.
        Select Case sChart
            Case "SQ ROOT"
                f.LineGreen = String.Format("LP Range        : {0,8:f0} Line pres or static pres range", lpRange)

                f.LineGreen = String.Format("Diff Range      : {0,8:f0} Differential pres range", dpRange)

                If lpRange = 0 Then
                    f.LineRed = ""
                    f.LineRed = "Error : LP Range is required for 'SQ ROOT' meters"
                    bError = True
                End If
                If dpRange = 0 Then
                    f.LineRed = ""
                    f.LineRed = "Error : Diff Range is required for 'SQ ROOT' meters"
                    bError = True
                End If
            Case Else
        End Select

        ' Flowing conditions are checked only in advanced mode, because only that mode computes Z
        ' and the gas rate from lp, dp and temp.
        If bSquareRoot = False Then
            f.LineGreen = "Average Flowing Conditions ------------"

            f.LineGreen = String.Format("Line Pres       : {0,8:f1} PSIA", lp)
            ' lp must be above 0 and at most 2000, so a line pressure of 0 is rejected here.
            If lp <= 0 Or lp > 2000 Then
                f.LineRed = ""
                f.LineRed = "Error : Average Line Pres is required for advanced calculation and must be between 0 and 2000"
                bError = True
            End If

            f.LineGreen = String.Format("Diff            : {0,8:f2} In H2O", dp)
            If dp <= 0 Or dp > 200 Then
                f.LineRed = ""
                f.LineRed = "Error : Average Diff is required for advanced calculation and must be between 0 and 200"
                bError = True
            End If

            f.LineGreen = String.Format("Temp            : {0,8:f1} Degrees F", temp)
            If temp < 40 Or temp > 250 Then
                f.LineRed = ""
                f.LineRed = "Error : Average Flowing Temp is required for advanced calculation and must be between 40 and 250"
                bError = True
            End If
        End If

        f.LineGreen = "Gas Properties --------------------"

        gravity = cSng2(txtEquipGasMeterSpecificGravity.Text)
        f.LineGreen = String.Format("Spec Grav       : {0,8:f1}", gravity)
        If gravity < 0.5 Or gravity > 0.9 Then
            f.LineRed = ""
            f.LineRed = "Error : Gas Spec is required and must be between .5 and .9"
            bError = True
        End If

        ' Mole percents are entered as percentages and stored as fractions, so an entry of 2.5
        ' becomes 0.025, and the 0.1 limit stands for 10%.
        N2 = cSng2(txtEquipGasMeterMolePercentN2.Text) / 100
        f.LineGreen = String.Format("Mole % N2       : {0,8:f1}", N2 * 100)
        If N2 < 0 Or N2 > 0.1 Then
            f.LineRed = ""
            f.LineRed = "Error : Mole % N2 can not exceed 10%"
            bError = True
        End If

        CO2 = cSng2(txtEquipGasMeterMolePercentCO2.Text) / 100
        f.LineGreen = String.Format("Mole % CO2      : {0,8:f1}", CO2 * 100)
        If CO2 < 0 Or CO2 > 0.1 Then
            f.LineRed = ""
            f.LineRed = "Error : Mole % CO2 can not exceed 10%"
            bError = True
        End If

        H2S = cSng2(txtEquipGasMeterMolePercentH2S.Text) / 100
        f.LineGreen = String.Format("Mole % H2S      : {0,8:f1}", H2S * 100)
        If H2S < 0 Or H2S > 0.1 Then
            f.LineRed = ""
            f.LineRed = "Error : Mole % H2S can not exceed 10%"
            bError = True
        End If

        f.LineBlue = ""
        f.LineBlue = "--------------------  Output  --------------------"
        ' All output, including the PetroCalc calls, is skipped when any input failed.
        If Not bError Then
            If Not bSquareRoot Then
                Hv = 0
                gtl = 0
                ' Z is computed only in advanced mode. In simple mode it keeps its default of 0
                ' when it is passed to OrificeFlowConstant.
                Z = PetroCalc.ZFactor(temp, lp, gravity, Hv, gtl, sMeterType, sPresType, CO2, H2S, N2)
            End If

            ' C is the orifice flow constant in SCF/HR. Fb, Fg, Ftf, Fpb, Ftb, Fpv, Fr, Y and Beta
            ' are assigned nowhere else in this method, so the values printed below are whatever
            ' this call leaves in them.
            C = PetroCalc.OrificeFlowConstant(lp, dp, TubeDia, PlateSize, TapType, gravity, temp, Z, lpBase, tempBase, sChartType, Full, TubeDiaSqrd, PlateDiaSqrd, Beta, Fb, Fg, Ftf, Fpb, Ftb, Fpv, Fr, Y, FmpvX, Ev, Cd)


            Select Case sChart
                Case "SQ ROOT"
                    ' For example, an LP range of 1000 and a Diff range of 100 give Sqrt(100000) =
                    ' 316.23, and times 0.01 that makes M = 3.162.
                    M = System.Math.Sqrt(lpRange * dpRange) * 0.01
                Case Else
            End Select

            If Not bSquareRoot Then
                ' The factor 0.024 turns SCF/HR into MCFD. For example, C = 500, lp = 100 and dp =
                ' 25 give 12 * Sqrt(2500) = 12 * 50 = 600 Mcfd.
                Qmcfd = (C * 0.024) * (lp * dp) ^ 0.5
            End If

            ' A "SQ ROOT" chart scales the MCFD constant by M. For example, M = 3.162 and C *
            ' 0.024 = 12 give a coefficient of 37.94; any other chart stores just C * 0.024.
            Select Case sChart
                Case "SQ ROOT"
                    txtEquipGasMeterCoefficient.EditValue = M * C * 0.024
                Case Else
                    txtEquipGasMeterCoefficient.EditValue = C * 0.024
            End Select

            ' In simple mode Qmcfd is never assigned, so the rate box shows "0.0".
            Me.txtEquipGasMeterCalcRateMcfd.Text = Format(Qmcfd, "0.0")

            Call prvCalcBetaRatio()

            If Not bSquareRoot Then
                f.LineBlue = String.Format("Gas Rate        : {0,10:f0} Mcfd", Qmcfd)
            End If
            f.LineBlue = String.Format("Fb              : {0,10:f2} Basic Orifice Factor", Fb)
            f.LineBlue = String.Format("Cprime          : {0,10:f2} Orifice flow constant for SCF/HR", C)
            f.LineBlue = String.Format("Cprime          : {0,10:f2} Orifice flow constant for MCFD", C * 0.024)
            If Not bSquareRoot Then
                f.LineBlue = String.Format("Z factor        : {0,10:f4}", Z)
            End If
            f.LineBlue = String.Format("Beta Ratio      : {0,10:f4}", Beta)
            ' An out-of-range beta ratio only adds a warning line; the coefficient has already
            ' been written to the form.
            If Beta < 0.2 Or Beta > 0.7 Then
                f.Line = ""
                f.Line = "Warning : Beta ratio is out of range"
            End If

            Select Case sChart
                Case "SQ ROOT"
                    f.LineBlue = String.Format("M               : {0,10:f3} Field coefficient factor", M)
                    f.LineBlue = String.Format("Field Coef      : {0,10:f3} For L10 in MCFD", M * C * 0.024)
                Case Else
                    'not a SQ ROOT chart
            End Select

        End If

        ' The factor listing uses the same bError test as the output block above, so both appear
        ' together or neither does.
        If Not bError Then
            f.LineBlue = ""
            f.LineBlue = "Factors -------------------------------------------"

            f.LineBlue = String.Format("Fg              : {0,10:f4} Specific gravity", Fg)
            f.LineBlue = String.Format("Fpb             : {0,10:f4} Pressure base", Fpb)
            f.LineBlue = String.Format("Ftb             : {0,10:f4} Temperature base", Ftb)
            If Not bSquareRoot Then
                f.LineBlue = String.Format("Ftf             : {0,10:f4} Flowing temperature", Ftf)
                f.LineBlue = String.Format("Fpv             : {0,10:f4} Supercompressibility factor", Fpv)
                f.LineBlue = String.Format("Fr              : {0,10:f4} Reynolds number", Fr)
                f.LineBlue = String.Format("Y               : {0,10:f4} Expansion", Y)
                f.LineBlue = ""
                f.LineBlue = "The following factor are usually negligible"
                f.LineBlue = "and were not included in the coefficient calculation"
                f.LineBlue = ""
                f.LineBlue = "Fa                          Orifice thermal expansion"
                f.LineBlue = "Fm                          Manometer"
                f.LineBlue = "Fl                          Gage location"
            End If
        Else
            f.LineRed = ""
            f.LineRed = "======================================================================"
            f.LineRed = "Gas Meter Coefficient can not be calculated until errors are corrected"
            f.LineRed = "======================================================================"

            ' Emptying both outputs makes sure a coefficient from an earlier valid run cannot stay
            ' next to inputs that now fail.
            Me.txtEquipGasMeterCoefficient.EditValue = ""
            Me.txtEquipGasMeterCalcRateMcfd.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Sets the state of the compressor fuel controls from the driver type text. Any type other
    ''' than "ELECTRIC" or "GAS" leaves every control exactly as it was.
    ''' </summary>
    Public Sub prvEnableEquipCompressorDriverControls()
        Select Case Me.cboEquipCompressorDriverType.Text
            Case "ELECTRIC"
                ' An electric driver burns no fuel, so the fuel-metered box is hidden and
                ' unchecked, and the fuel fields are disabled and set to DBNull so no stale fuel
                ' values are saved.
                Me.chkEquipCompressorFuelMetered.Visible = False

                Me.txtEquipCompressorDriverFuelRate.Enabled = False
                Me.cboEquipCompressorFuelBasis.Enabled = False
                Me.dtpEquipCompressorDriverLastOilChange.Enabled = False

                Me.txtEquipCompressorDriverFuelRate.EditValue = DBNull.Value
                Me.cboEquipCompressorFuelBasis.EditValue = DBNull.Value
                Me.dtpEquipCompressorDriverLastOilChange.EditValue = DBNull.Value

                Me.txtEquipCompressorDriverFuelRate.BackColor = SystemColors.Control
                Me.cboEquipCompressorFuelBasis.BackColor = SystemColors.Control
                txtEquipCompressorDriverHP.BackColor = SystemColors.Window
                Me.chkEquipCompressorFuelMetered.Checked = False

            Case "GAS"
                Me.chkEquipCompressorFuelMetered.Visible = True

                ' The fuel fields are first enabled for a gas driver; the metered branch below
                ' then turns two of them off again, so this order matters.
                Me.txtEquipCompressorDriverFuelRate.Enabled = True
                Me.cboEquipCompressorFuelBasis.Enabled = True
                Me.dtpEquipCompressorDriverLastOilChange.Enabled = True

                ' When the fuel is metered, the rate and basis fields are disabled and set to
                ' DBNull, and none of these fields is highlighted in yellow.
                If Me.chkEquipCompressorFuelMetered.Checked Then
                    Me.txtEquipCompressorDriverFuelRate.BackColor = SystemColors.Control
                    Me.cboEquipCompressorFuelBasis.BackColor = SystemColors.Control

                    Me.txtEquipCompressorDriverFuelRate.Enabled = False
                    Me.cboEquipCompressorFuelBasis.Enabled = False

                    Me.txtEquipCompressorDriverHP.BackColor = SystemColors.Window
                    Me.cboEquipCompressorFuelBasis.EditValue = DBNull.Value
                    Me.txtEquipCompressorDriverFuelRate.EditValue = DBNull.Value

                Else
                    ' When fuel is not metered and the basis is blank, it defaults to
                    ' "MMBTU/BHP-HR", and with that basis a blank rate defaults to ".008".
                    If IsNothing2(Me.cboEquipCompressorFuelBasis.Text) Then
                        Me.cboEquipCompressorFuelBasis.Text = "MMBTU/BHP-HR"
                    End If

                    If Me.cboEquipCompressorFuelBasis.Text = "MMBTU/BHP-HR" Then
                        ' Driver HP is highlighted in yellow only while the basis is
                        ' "MMBTU/BHP-HR"; with any other basis it goes back to the normal window
                        ' color.
                        Me.txtEquipCompressorDriverHP.BackColor = Color.Yellow
                        If IsNothing2(Me.txtEquipCompressorDriverFuelRate.Text) Then
                            Me.txtEquipCompressorDriverFuelRate.Text = ".008"
                        End If
                    Else
                        Me.txtEquipCompressorDriverHP.BackColor = SystemColors.Window
                    End If

                    Me.txtEquipCompressorDriverFuelRate.BackColor = Color.Yellow
                    Me.cboEquipCompressorFuelBasis.BackColor = Color.Yellow
                End If

            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' The recip info panel is enabled only when the compressor type text is exactly "RECIP"; any
    ''' other text, blank included, disables it.
    ''' </summary>
    Public Sub prvEnableEquipCompressorControls()
        ' Compressor Type
        Select Case txtCompressorType.Text
            Case "RECIP"
                pnlEquipCompressorRecipInfo.Enabled = True
            Case Else
                pnlEquipCompressorRecipInfo.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Returns Nothing on any failure, for example when m_bsLeaseSummary has no current item, so
    ''' callers must check the result for Nothing.
    ''' </summary>
    Private Function prvGetCurrentLeaseRow() As DSWinPumperPal.LeaseRow
        Try
            Return CType(CType(m_bsLeaseSummary.Current, DataRowView).Row, DSWinPumperPal.LeaseRow)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Numbers the rows 1, 2, 3 and so on in the order m_bsLeaseSummary.List presents them, so a
    ''' list of three rows gets 1, 2 and 3. Writing through the DataRowView marks the underlying
    ''' rows as changed for the next save.
    ''' </summary>
    Private Sub prvReGenerateSortOrder()
        Dim i As Integer = 1
        For Each r As DataRowView In m_bsLeaseSummary.List
            r.Item("SortOrder") = i
            i += 1
        Next
        m_bSortOrderGenerated = True
    End Sub

    ''' <summary>
    ''' EndEdit runs first so the edit on the current lease reaches the Lease table before its
    ''' changes are collected.
    ''' </summary>
    Private Sub prvSaveLease()
        If bDB Then
            Try
                Dim ta As LeaseTableAdapter = New LeaseTableAdapter
                ta.Connection.ConnectionString = sConnString

                m_bsLeaseSummary.EndEdit()

                Dim r As DSWinPumperPal.LeaseRow = Nothing
                Dim dt As DSWinPumperPal.LeaseDataTable

                ' The changes are taken before Update, because Update accepts the changes and a
                ' later GetChanges would then return Nothing. When nothing changed, dt is Nothing
                ' and is still passed on.
                dt = CType(m_dsWinPumperPal.Lease.GetChanges, DSWinPumperPal.LeaseDataTable)
                prvUpdateM_dtLease(dt)

                ta.Update(m_dsWinPumperPal.Lease)
            Catch ex As Exception
                ' Any failure in the steps above is reported in a message box and is not rethrown,
                ' so the caller continues as if the save had run.
                Msg2.ErrMsg("Can not update Lease table", ex, "")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes the table supplied by the caller directly, with no EndEdit, no prompt and no error
    ''' handling, so any database exception reaches the caller.
    ''' </summary>
    Private Sub prvSaveLease2(ByVal dtLease As DSWinPumperPal.LeaseDataTable)
        If bDB Then
            Dim ta As LeaseTableAdapter = New LeaseTableAdapter
            ta.Connection.ConnectionString = sConnString

            ta.Update(dtLease)
        End If
    End Sub

End Class
