Imports WinPumperPal_DataAccessPkg

Partial Public Class WinPumperPal
	Inherits System.Windows.Forms.Form

 	#Region "Daily WellTest"

	''' <summary>
	''' validate has required fields been filled in for well test.
	''' </summary>
	Public Function prvValidateDailyWellTest() As Boolean
		Dim drCurrent As DSWinPumperPal.DailyWellTestRow
		Dim dTotal As Double

		'End Edit so valid changes are reflected in current row. 
		m_bsDailyWellTest.EndEdit()

		drCurrent = prvGetCurrentDailyWellTestRow()

		' The result starts True and each missing required field sets it False. All errors are
		' marked rather than stopping at the first.
		prvValidateDailyWellTest = True
		' Marks from an earlier pass are cleared so only the current failures show.
		m_dxErrorProvider.SetError(txtBo, "")
		m_dxErrorProvider.SetError(txtBw, "")
		m_dxErrorProvider.SetError(txtMcfd, "")
		m_dxErrorProvider.SetError(txtHours, "")
		m_dxErrorProvider.SetError(txtOilCut, "")
		m_dxErrorProvider.SetError(txtTotalFluid, "")

		If drCurrent Is Nothing Then Exit Function

		Dim dBo As Double = MNDbl(drCurrent("SimpleTestBo"))
		Dim dBw As Double = MNDbl(drCurrent("SimpleTestBw"))
		Dim dMcf As Double = MNDbl(drCurrent("SimpleTestMcf"))

		dTotal = dBo + dBw + dMcf

		If Not drCurrent Is Nothing Then
			' When NotForAllocation is already set, no checks run and the result stays True.
			If Not MNBln(drCurrent("NotForAllocation")) Then
				If m_bIsDailyWelltestBoRequired Then
					If IsDBNull(drCurrent("SimpleTestBo")) Then
						m_dxErrorProvider.SetError(txtBo, "Bo is required")
						prvValidateDailyWellTest = False
					End If
				End If

				If m_bIsDailyWelltestBwRequired Then
					If IsDBNull(drCurrent("SimpleTestBw")) Then
						m_dxErrorProvider.SetError(txtBw, "Bw is required")
						prvValidateDailyWellTest = False
					End If
				End If

				If m_bIsDailyWelltestMcfdRequired Then
					If IsDBNull(drCurrent("SimpleTestMcf")) Then
						m_dxErrorProvider.SetError(txtMcfd, "Mcfd is required")
						prvValidateDailyWellTest = False
					End If

				End If

				'test all elements are zero
				If dTotal = 0.0 Then
					' This prompt runs even after a required field failed above. Answering Yes
					' sets NotForAllocation and returns True, which overrides those failures.
					' Answering No keeps the result reached so far.
					r = Msg2.YesNoErrMsg("Welltests are used to allocate production from a central tank battery or facility. Therefore the welltest for oil, water and gas production can not all be 0. Do you want to check 'Not For Allocation'?", "", MessageBoxDefaultButton.Button1)
					If r = Windows.Forms.DialogResult.Yes Then
						drCurrent("NotForAllocation") = True
						prvValidateDailyWellTest = True
					End If
				End If
			Else
				''must be Not for allocation.


			End If
		End If

	End Function

	''' <summary>
	'''Save a DailyWellTest for current selected welltest date. 
	''' If there is no date for the DailyWellTest the date is from the control.Text property,
	''' otherwise user is prompted to enter a date. 
	''' </summary>
	Private Sub prvSaveDailyWellTest()
		Dim dtm As Date
		Dim drCurrent As DSWinPumperPal.DailyWellTestRow
		Dim bNew As Boolean
		Dim drNew As DSWinPumperPal.DailyWellTestRow
		Dim dtDailyWellTest As DSWinPumperPal.DailyWellTestDataTable
		Dim sCol As String
		Dim daDailyWellTest As DSWinPumperPalTableAdapters.DailyWellTestTableAdapter
		Dim x As Integer

		If Not bDB Then Exit Sub

		dtm = Nothing

		If bSuppressDatePrompt = False Then
			'prompt for date to save wellhead
			Dim frm As New dfrmGetDate
			frm.Title = "Test Date"
			frm.Prompt = "Enter Date to save Welltest:"
			frm.Date = dtmNow
			r = frm.ShowDialog()
			Select Case r
				Case Windows.Forms.DialogResult.OK
					dtm = frm.Date
				Case Windows.Forms.DialogResult.Cancel
					Exit Sub
			End Select
		Else
			'use lblWelltestDate)
			If IsDate(lblWelltestDate.Text) Then
				dtm = CDate(lblWelltestDate.Text)
			End If
		End If

		' This catches both a date prompt closed with neither OK nor Cancel and a label that holds
		' no date.
		If dtm = Nothing Then Exit Sub

		' Pending grid edits must be committed before they are copied to the saved row.
		m_bsDailyWellTest.EndEdit()

		daDailyWellTest = New DSWinPumperPalTableAdapters.DailyWellTestTableAdapter
		daDailyWellTest.Connection.ConnectionString = sConnString
		dtDailyWellTest = New DSWinPumperPal.DailyWellTestDataTable
		drCurrent = CType(CType(m_bsDailyWellTest.Current, DataRowView).Row, DSWinPumperPal.DailyWellTestRow)
		' This loads any stored test for the same property and date. Saving onto such a date
		' overwrites that row rather than adding a second one.
		daDailyWellTest.FillByWelltest(dtDailyWellTest, dtm, m_sPropertyNumber)
		If dtDailyWellTest.Rows.Count = 0 Then
			bNew = True
			drNew = dtDailyWellTest.NewDailyWellTestRow
		Else
			bNew = False
			drNew = CType(dtDailyWellTest.Rows(0), DSWinPumperPal.DailyWellTestRow)
		End If

		' Every column is copied from the current row except Date, which takes the chosen date.
		' Saving under another date copies the test there and leaves the current row as it is.
		For x = 0 To dtDailyWellTest.Columns.Count - 1
			sCol = dtDailyWellTest.Columns(x).ColumnName
			If sCol = "Date" Then
				drNew(sCol) = dtm
			Else
				drNew(sCol) = drCurrent(sCol)
			End If
		Next

		' Only a new row is added. A row already loaded is changed in place, so Update writes it
		' as an update.
		If bNew Then dtDailyWellTest.Rows.Add(drNew)
		daDailyWellTest.Update(dtDailyWellTest)

		'reload DSWinPumperPal.DailyWellTest
		prvLoadDailyWellTest(m_sPropertyNumber, m_dtmDate)

		'Highlight required fields.
		prvHighlightRequiredForWelltest()


	End Sub

	''' <summary>
	'''Delete the selected welltest. 
	''' </summary>
	Private Sub prvDeleteDailyWellTest()
		Dim dr As DSWinPumperPal.DailyWellTestRow
		Dim da As DSWinPumperPalTableAdapters.DailyWellTestTableAdapter

		dr = prvGetCurrentDailyWellTestRow()
		If Not dr Is Nothing Then
			dr.Delete()
			da = New DSWinPumperPalTableAdapters.DailyWellTestTableAdapter
			da.Connection.ConnectionString = sConnString
			da.Update(dr)
		End If

	End Sub

	''' <summary>
	'''Get the currently selected DailyWellTestRow (from gridview). Return nothing if row can not be
	''' retrieved. 
	''' </summary>
	Private Function prvGetCurrentDailyWellTestRow() As DSWinPumperPal.DailyWellTestRow
		Dim dr As DSWinPumperPal.DailyWellTestRow = Nothing

		Try
			dr = CType(CType(m_bsDailyWellTest.Current, DataRowView).Row, DSWinPumperPal.DailyWellTestRow)
		Catch ex As Exception
			dr = Nothing
		End Try
		Return dr
	End Function

	Private Function prvCheckExistingWellTestRow(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
		Dim bExists As Boolean = False
		Dim da As DSWinPumperPalTableAdapters.DailyWellTestTableAdapter
		Dim iCount As Integer?

		If Not bDB Then Return bExists

		da = New DSWinPumperPalTableAdapters.DailyWellTestTableAdapter

		da.Connection.ConnectionString = sConnString

		iCount = CType(da.CheckExistingWellTest(sPropertyNumber, dtmDate), Integer?)
		' A null count compares as Nothing, which If treats as False.
		If iCount > 0 Then
			bExists = True
		End If
		Return bExists
	End Function

	''' <summary>
	'''Add a DailyWellTest for current selected welltest date. 
	''' User is prompted to enter a date for the DailyWellTest. 
	''' </summary>
	Private Sub prvAddDailyWellTest()
		Dim dtm As Date
		Dim dr As DSWinPumperPal.DailyWellTestRow
		Dim sMsg As String

		If Not bDB Then Exit Sub

		'prompt for date to add welltest
		Dim frm As New dfrmGetDate
		frm.Title = "Test Date"
		frm.Prompt = "Enter welltest date:"
		frm.Date = dtmNow
		r = frm.ShowDialog()
		Select Case r
			Case Windows.Forms.DialogResult.OK
				dtm = frm.Date
			Case Else
				Exit Sub
		End Select

		' A second test on the same property and date is refused before a row is added.
		If prvCheckExistingWellTestRow(m_sPropertyNumber, dtm) Then
			sMsg = String.Format("There is already a WellTest on '{0}'", dtm.ToString("D"))
			Msg2.InfoMsg(sMsg, sApp)
			Exit Sub
		End If

		m_bsDailyWellTest.AddNew()
		' Mono's BindingSource leaves Current where it was; the new row is the list's last one.
		m_bsDailyWellTest.Position = m_bsDailyWellTest.Count - 1
		dr = CType(CType(m_bsDailyWellTest.Current, DataRowView).Row, DSWinPumperPal.DailyWellTestRow)
		dr.PropertyNumber = m_sPropertyNumber
		dr._Date = dtm
		' A new test defaults to a full 24-hour day.
		Me.txtHours.Text = 24
		Me.txtBo.Focus()
		gvWelltest.ResetCursor()

		' The next save takes its date from lblWelltestDate instead of prompting.
		bSuppressDatePrompt = True


	End Sub

	''' <summary>
	'''Check if changes exist in any  well test on singledailywelltestform. 
	''' </summary>
	Private Function prvCheckForChangesDailyWellTest() As Boolean
		Dim dr As DSWinPumperPal.DailyWellTestRow

		prvCheckForChangesDailyWellTest = False
		dr = prvGetCurrentDailyWellTestRow()
		' EndEdit first, so uncommitted edits are reflected in RowState.
		m_bsDailyWellTest.EndEdit()
		If Not dr Is Nothing Then
			' Mono's CurrencyManager does not follow a new test that the date order moves when it is committed.
			m_bsDailyWellTest.Position = m_bsDailyWellTest.Find("Date", dr._Date)
			' Added rows always count as changed. Unchanged or Deleted rows, or no current row,
			' return False.
			Select Case dr.RowState
				Case DataRowState.Modified
					Return DataRowCheckModified(dr)
				Case DataRowState.Added
					Return True
			End Select
		End If

	End Function
	''' <summary>
	'''Daily WellTest selected from spinner. 
	''' </summary>
	Private Sub prvDailyWellTestSelected()

		prvLoadDailyWellTest(m_sPropertyNumber, m_dtmDate)

		'Highlight required fields.
		prvHighlightRequiredForWelltest()

		btnAddWelltest.Enabled = True

		m_bIsDailyWellTestSelected = True


	End Sub
	''' <summary>
	''' Highlight required fields for the welltest. 
	''' </summary>
	Private Sub prvHighlightRequiredForWelltest()
		Dim drFacility As DSWinPumperPal.EquipmentDataCollectedRow
		Dim drDailyWellTest As DSWinPumperPal.DailyWellTestRow
		Dim bWelltestNotForAllocation As Boolean

		m_dxErrorProvider.SetError(txtBo, "")
		m_dxErrorProvider.SetError(txtBw, "")
		m_dxErrorProvider.SetError(txtMcfd, "")
		m_dxErrorProvider.SetError(txtHours, "")
		m_dxErrorProvider.SetError(txtOilCut, "")
		m_dxErrorProvider.SetError(txtTotalFluid, "")

		' Flags are reset so that a missing facility row, or one without these settings, leaves
		' nothing required.
		m_bIsDailyWelltestBoRequired = False
		m_bIsDailyWelltestBwRequired = False
		m_bIsDailyWelltestMcfdRequired = False

		txtBo.BackColor = SystemColors.Window
		txtBw.BackColor = SystemColors.Window
		txtMcfd.BackColor = SystemColors.Window

		drFacility = prvGetCurrentEquipmentDataCollectedRow()
		drDailyWellTest = prvGetCurrentDailyWellTestRow()

		If Not drDailyWellTest Is Nothing Then
			' The checkbox, not the row value, decides whether highlighting is suppressed. The
			' required flags are still set from the facility.
			If chkNotForAllocation.Checked Then
				bWelltestNotForAllocation = True
			End If
		End If

		If Not drFacility Is Nothing Then
			If MNBln(drFacility("WelltestOilReq")) Then
				m_bIsDailyWelltestBoRequired = True
				If Not bWelltestNotForAllocation Then
					txtBo.BackColor = Color.Yellow
				End If
			End If

			If MNBln(drFacility("WelltestWaterReq")) Then
				m_bIsDailyWelltestBwRequired = True
				If Not bWelltestNotForAllocation Then
					txtBw.BackColor = Color.Yellow
				End If
			End If

			If MNBln(drFacility("WelltestGasReq")) Then
				m_bIsDailyWelltestMcfdRequired = True
				If Not bWelltestNotForAllocation Then
					txtMcfd.BackColor = Color.Yellow
				End If
			End If

		End If

	End Sub

	''' <summary>
	'''Daily WellTest deselected from spinner. 
	''' </summary>
	Private Sub prvDailyWellTestDeselected()

		m_bIsDailyWellTestSelected = False

	End Sub
#End Region

	#Region "DailyWellhead"

	''' <summary>
	'''  Highlight required fields in DailyWellhead. 
	''' </summary>
	Private Sub prvHighlightRequiredForWellhead()
		Dim dHours As Double

		m_dxErrorProvider.SetError(txtTbgPres, Nothing)
		m_dxErrorProvider.SetError(txtCsgPres, Nothing)
		m_dxErrorProvider.SetError(txtTbgPres, Nothing)
		m_dxErrorProvider.SetError(txtChokeSize, Nothing)
		m_dxErrorProvider.SetError(cboStatus, Nothing)
		m_dxErrorProvider.SetError(m_txtDailyWellheadDownTime, Nothing)
		m_dxErrorProvider.SetError(cboProducingMethod_, Nothing)
		m_dxErrorProvider.SetError(txtSIPressure, Nothing)
		m_dxErrorProvider.SetError(txtSIHours, Nothing)
		m_dxErrorProvider.SetError(cboReasons1, Nothing)
		m_dxErrorProvider.SetError(cboReasons2, Nothing)
		m_dxErrorProvider.SetError(txtComment, Nothing)

		' Facilities do not require pressures or choke size.
		If IsFacility(cboProducingMethod_.Text) Then
			txtCsgPres.BackColor = SystemColors.Window
			txtTbgPres.BackColor = SystemColors.Window
			txtChokeSize.BackColor = SystemColors.Window

		Else
			txtCsgPres.BackColor = Color.Yellow
			txtTbgPres.BackColor = Color.Yellow
			txtChokeSize.BackColor = Color.Yellow
		End If

		If (cboProducingMethod_.Text = "SUB PUMP") And bShowBHPForSubPump Then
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

		dHours = MNDbl(m_txtDailyWellheadDownTime.EditValue)
		If dHours = 0.0 Then
			cboReasons1.BackColor = SystemColors.Window
			' A second downtime reason is only used when the downtime type is "C".
			If sDowntimeType = "C" Then
				cboReasons2.BackColor = SystemColors.Window
			End If
		Else
			cboReasons1.BackColor = Color.Yellow
			If sDowntimeType = "C" Then
				cboReasons2.BackColor = Color.Yellow

			End If
		End If

		dHours = MNDbl(m_txtDailyWellheadDownTime.EditValue)
		' A full day down means the well was shut in, so shut-in pressure and hours are required.
		If dHours = 24.0 Then
			txtSIPressure.BackColor = Color.Yellow
			txtSIHours.BackColor = Color.Yellow
		Else
			txtSIPressure.BackColor = SystemColors.Window
			txtSIHours.BackColor = SystemColors.Window
		End If


			' This runs after the downtime checks, so status SI marks downtime and reasons as
			' required even when downtime is 0. PR clears only the downtime highlight, and any
			' other status leaves its colour as it was.
			Select Case cboStatus.Text

				Case "SI"
					m_txtDailyWellheadDownTime.BackColor = Color.Yellow
					cboReasons1.BackColor = Color.Yellow
					If sDowntimeType = "C" Then
						cboReasons2.BackColor = Color.Yellow
					End If
				Case "PR"
					m_txtDailyWellheadDownTime.BackColor = SystemColors.Window
			End Select

	End Sub

	''' <summary>
	'''Daily Wellhead selected from spinner. 
	''' </summary>
	Private Sub prvDailyWellheadSelected()
		Dim drCurrent As DSWinPumperPal.DailyRow

		drCurrent = prvGetCurrentDailySummaryRow()

		If Not drCurrent Is Nothing Then
			If Not drCurrent.IsHoursProducedNull Then
				' Downtime is derived from hours produced. For example, 18 hours produced gives 6
				' down. Zero downtime is shown as blank.
				drCurrent.DownTimeHours = 24 - drCurrent.HoursProduced
				If drCurrent.DownTimeHours = 0 Then
					m_txtDailyWellheadDownTime.Text = ""
				Else
					m_txtDailyWellheadDownTime.Text = drCurrent.DownTimeHours
				End If
			Else
				' A blank HoursProduced is taken as a full producing day.
				drCurrent.HoursProduced = 24
				drCurrent.DownTimeHours = 0
				m_txtDailyWellheadDownTime.Text = ""
			End If
		End If

		prvHighlightRequiredForWellhead()
		prvLoadDailyEquipPumpingUnit()
		prvEnableDailyPumpingUnitControls()

		m_bIsDailyWellHeadSelected = True

	End Sub

	''' <summary>
	'''Daily Wellhead deselected from spinner. SAve value in grid. 
	''' </summary>
	Private Sub prvDailyWellheadDeselected()

		prvSaveDailySummary()

		m_bIsDailyWellHeadSelected = False

	End Sub

	Private Sub prvDownTime_EditValueChanged()
		Dim drCurrent As DSWinPumperPal.DailyRow

		drCurrent = prvGetCurrentDailySummaryRow()

		If Not drCurrent Is Nothing Then
			' Val reads only the leading number, and blank text gives 0. For example, "6" gives 18
			' hours produced, and blank gives 24.
			drCurrent.DownTimeHours = Val(m_txtDailyWellheadDownTime.Text)
			drCurrent.HoursProduced = 24 - (drCurrent.DownTimeHours)
		End If


	End Sub


	''' <summary>
	''' Show hide and make readonly controls on dailypumpingunit form.
	''' </summary>
	Private Sub prvEnableDailyPumpingUnitControls()
		Dim iCount As Integer
		Dim sType As String


		iCount = m_bsEquipmentPumpingUnit.Count
		' The pumping unit groups are hidden when the well has no pumping unit. Fuel is kept only
		' for GAS drivers, where it is calculated.
		If iCount > 0 Then
			grpDailyPumpingUnit.Visible = True
			grpDailyPumpingUnitDriver.Visible = True

			sType = lblPumpingUnitDriverType.Text

			Select Case sType
				Case "ELECTRIC"
					txtPumpingUnitDriverFuel.Text = ""
				Case "GAS"
				Case Else
					txtPumpingUnitDriverFuel.Text = ""
			End Select
		Else

			grpDailyPumpingUnit.Visible = False
			grpDailyPumpingUnitDriver.Visible = False

		End If
	End Sub

	''' <summary>
	''' calls from Daily Summary oil change grid pumping unit col change. 'does the maint sched
	''' update. 
	''' </summary>
	Public Sub prvPumpingUnitEngineOilChangeAdd(ByVal sPropertyNumber, dtmOilChangeDate)
		Dim daEquipmentPumpingUnit As DSWinPumperPalTableAdapters.EquipmentPumpingUnitTableAdapter
		Dim dtPumpingUnit As DSWinPumperPal.EquipmentPumpingUnitDataTable
		Dim drPumpingUnit As DSWinPumperPal.EquipmentPumpingUnitRow

		Try

			'add cloned pumping unit record.
			'check existing returns true if a pumping unit record for the
			'prop / date does not exist. 
			If Not prvCheckExisting("EquipmentPumpingUnit", sPropertyNumber, dtmOilChangeDate, sConnString) Then
				' Cloning only adds the record. The save that follows writes it before oil change
				' dates are set below.
				prvAddCloneEquipmentPumpingUnit(sPropertyNumber, dtmOilChangeDate)
				'2012-07-10
				'the above only adds a record. WE havent added oilchangedate to this record.
				prvSaveEquipmentPumpingUnit(False)
			End If

			'2014-10-02 TFS 1160
			'date the equipment record if after odate is will but earlier equip has a date after this

			drPumpingUnit = Nothing
			If bDB Then
				daEquipmentPumpingUnit = New DSWinPumperPalTableAdapters.EquipmentPumpingUnitTableAdapter
				daEquipmentPumpingUnit.Connection.ConnectionString = sConnString

				dtPumpingUnit = New DSWinPumperPal.EquipmentPumpingUnitDataTable
				daEquipmentPumpingUnit.FillByPropNo(dtPumpingUnit, sPropertyNumber)
				For Each drPumpingUnit In dtPumpingUnit
					' Every record of the property dated on or after the oil change gets this date
					' as its last oil change, unless its own last oil change is later. For
					' example, with an oil change on day 10, a record dated day 15 showing day 1
					' becomes day 10, and one showing day 12 is kept. Records dated before day 10
					' are not touched.
					If drPumpingUnit("Date") >= dtmOilChangeDate Then
						If MNDate(drPumpingUnit("PumpingUnitDriverLastOilChange")) <= dtmOilChangeDate Then
							drPumpingUnit("PumpingUnitDriverLastOilChange") = dtmOilChangeDate
						End If
					End If
				Next
				daEquipmentPumpingUnit.Update(dtPumpingUnit)
			End If

		Catch ex As Exception
			' Any error is shown and not passed on to the caller.
			Msg2.ErrMsg(ex, "")
		End Try

	End Sub


	Private Sub prvLoadDailyEquipPumpingUnit()
		Me.prvLoadEquipmentPumpingUnitLast()
	End Sub


	''' <summary>
	'''Calc fuel for the pumping unit driver. Fuel is cleared unless the driver type is gas,
	''' otherwise fuel is calced from the fuel basis. If Downtime gt 0 then fuel is adjusted to reflect only
	''' operating time. 
	''' </summary>
	Private Function prvPumpingUnitCalcFuel() As Boolean
		Dim dDiv As Double
		Dim bErr As Boolean
		Dim dDowntime As Double
		Dim sType As String
		Dim sInUnit As String
		Dim dFuelOnRate As Double
		Dim dHorsepower As Double

		Try
			'get current pumping unit record

			If m_bsEquipmentPumpingUnit.Count = 0 Then
				Exit Function
			End If

			bErr = False
			dDowntime = MNDbl(Me.txtDailyPumpingUnitDowntime.EditValue)

			' Downtime outside 0 to 24 hours cannot give a fuel value, so fuel is cleared.
			If ((dDowntime > 24) Or (dDowntime < 0)) Then
				'not valid dont do anything, clear fuel
				bErr = True
			End If

			If bErr Then
				txtPumpingUnitDriverFuel.Text = ""
				Exit Function
			End If

			'get pumping unit driver type
			sType = MNStr(m_bsEquipmentPumpingUnit.Current("PumpingUnitDriverType"))
			sInUnit = MNStr(m_bsEquipmentPumpingUnit.Current("PumpingUnitFuelBasis"))

			dFuelOnRate = MNDbl(m_bsEquipmentPumpingUnit.Current("PumpingUnitDriverFuelRate"))
			dHorsepower = MNDbl(m_bsEquipmentPumpingUnit.Current("PumpingUnitDriverHP"))

			If m_bsEquipmentGasMeter.Current IsNot Nothing Then dDiv = MNDbl(m_bsEquipmentGasMeter.Current("BTUFactor"))
			' A zero factor would divide by zero, so the rate is used unscaled.
			If dDiv = 0.0 Then dDiv = 1.0

			Select Case sType
				Case "ELECTRIC"
					Me.txtPumpingUnitDriverFuel.Text = ""
				Case "GAS"
					' Any other fuel basis leaves the fuel text unchanged.
					Select Case sInUnit
						Case "MMBTU/BHP-HR"

							'get hp from current pumping unit.
							'if hp = 0 then cant calc fuel - error msg but suppress repeating msg? 
							'calc fuel using adjust factor.

							If dHorsepower = 0.0 Then
								' This message is shown on every call while HP is 0.
								Msg2.ErrMsg("PumpingUnit Hp is required to calculate fuel when Fuel Basis is 'MMBTU/BHP-HR'", "")
								txtPumpingUnitDriverFuel.Text = ""
								Exit Function
							End If

							If dFuelOnRate = 0.0 Then
								Msg2.ErrMsg("Pumping Unit Fuel Rate is required to calculate fuel when Fuel Basis is 'MMBTU/BHP-HR'", "")
								txtPumpingUnitDriverFuel.Text = ""
								Exit Function
							End If

							' Fuel scales with operating hours. For example, rate 0.008, 50 HP, 4
							' hours down and BTUFactor 1.0 give 0.008 * 50 * 20 / 1 = 8.0.
							txtPumpingUnitDriverFuel.Text = (dFuelOnRate * dHorsepower * (24 - dDowntime) / dDiv).ToString("n1")

						Case "MCFD"

							If dFuelOnRate = 0.0 Then
								Msg2.ErrMsg("Pumping Unit Fuel Rate is required to calculate fuel when Fuel Basis is 'MCFD'", "")
								txtPumpingUnitDriverFuel.Text = ""
								Exit Function
							End If

							' The daily rate is prorated by operating hours. For example, 30 MCFD
							' with 6 hours down gives 30 * 18 / 24 = 22.5.
							txtPumpingUnitDriverFuel.Text = (dFuelOnRate * ((24 - dDowntime) / 24.0)).ToString("n1")

					End Select
				Case Else
					Me.txtPumpingUnitDriverFuel.Text = ""
			End Select

		Catch ex As Exception
			Msg2.ErrMsg(ex.Message, "")
		End Try

		Return prvPumpingUnitCalcFuel

	End Function


	#End Region

	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub

End Class
