' Moves daily tank gauge readings between the current daily summary row and a panel of numbered
' tank control sets (1 to 12), and loads or saves the daily well test. Each gauge is stored in a
' TankGauge column as text shaped like feet-inches/feet-inches.
' prvDisplayDailySummaryTanksFieldsOnDailyTanks splits that text into four editors, and
' prvSaveDailyTanksOnDailySummaryTanksField joins it back. Tank labels, visibility and highlights
' come from EquipmentTank rows, and the matching controls are looked up by name plus a 1-based
' tank number. When the tanks view is left, prvDailyTanksDeselected writes the editors into the
' current row and saves it, while the validation functions check quarter, inch, top-versus-bottom
' and tank-height limits.
Imports WinPumperPal
Imports WinPumperPal_DataAccessPkg
Imports WinPumperPal_DataAccessPkg.DSWinPumperPalTableAdapters

Namespace Global.WinPumperPal
Partial Public Class WinPumperPal
    Inherits Form

    ''' <summary>
    ''' Lays out every tank slot for one property and equipment date: shows or hides each group box,
    ''' fills the description, use and purchase labels, loads the gauge editors from the matching
    ''' TankGauge column and highlights the editors that matter for oil or water. Slot i in the list
    ''' from prvGetTanksByEquipment maps to controls whose names end in i + 1.
    ''' </summary>
    Private Sub prvDisplayTanksDataOnDailyTanks(ByVal sPropertyNumber As String, ByVal dtmEquipDate As DateTime, ByVal rowCurrentDailySummary As DSWinPumperPal.DailyRow)
        Try
            Dim alTanks As ArrayList = prvGetTanksByEquipment(sPropertyNumber, dtmEquipDate)
            Dim i As Integer
            Dim sTankNo, sUse As String
            Dim rowEquipTank As DSWinPumperPal.EquipmentTankRow
            Dim lblTankBbl, lblPurchNo, lblTankInventory, lblTankUse As Label
            Dim gbDailyTank As GroupBox
            Dim txtDailyTankFtTop, txtDailyTankFtBottom, txtDailyTankInchTop, txtDailyTankInchBottom As DevExpress.XtraEditors.TextEdit
            sUse = ""
            Dim iEquipNoTanksMaxLocal As Integer
            ' The loop covers whichever of the two tank counts is larger, so slots left over from
            ' a previous equipment set with more tanks are still visited and can be hidden. For
            ' example, with a maximum of 8 and a current count of 5, indexes 0 to 7 are processed.
            If m_iEquipNoTanksMax > m_iEquipNoTanks Then
                iEquipNoTanksMaxLocal = m_iEquipNoTanksMax - 1
            Else
                iEquipNoTanksMaxLocal = m_iEquipNoTanks - 1
            End If
            For i = 0 To iEquipNoTanksMaxLocal
                ' An entry that is not an EquipmentTankRow gives Nothing here, and the Else branch
                ' below hides that slot's group box.
                rowEquipTank = TryCast(alTanks(i), DSWinPumperPal.EquipmentTankRow)
                If rowEquipTank IsNot Nothing Then
                    ' Every control is found by name anywhere under m_pnlDailyTanks, searching
                    ' recursively, and the first match is taken. Index 0 becomes suffix 1, so the
                    ' names resolve to m_lblDailyTankBbl1, m_gbTank1 and so on.
                    Dim txtDailyTankFtTopName As String = String.Format("m_lblDailyTankBbl{0}", i + 1)

                    lblTankBbl = CType(m_pnlDailyTanks.Controls.Find(txtDailyTankFtTopName, True)(0), Label)
                    Dim lblTankUseName As String = String.Format("m_lblDailyTankUse{0}", i + 1)
                    lblTankUse = CType(m_pnlDailyTanks.Controls.Find(lblTankUseName, True)(0), Label)
                    Dim lblTankPurchNoName As String = String.Format("lblTankPurchNo{0}", i + 1)
                    lblPurchNo = CType(m_pnlDailyTanks.Controls.Find(lblTankPurchNoName, True)(0), Label)
                    Dim lblTankStockName As String = String.Format("lblTankStock{0}", i + 1)
                    lblTankInventory = CType(m_pnlDailyTanks.Controls.Find(lblTankStockName, True)(0), Label)
                    Dim txtDailyTankMainName As String = String.Format("m_gbTank{0}", i + 1)
                    gbDailyTank = CType(m_pnlDailyTanks.Controls.Find(txtDailyTankMainName, True)(0), GroupBox)

                    Dim txtDailyTankFtTopName1 As String = String.Format("m_txtDailyTankFtTop{0}", i + 1)
                    txtDailyTankFtTop = CType(m_pnlDailyTanks.Controls.Find(txtDailyTankFtTopName1, True)(0), DevExpress.XtraEditors.TextEdit)
                    ' Error marks left by an earlier validation pass are cleared before the tank
                    ' is redrawn.
                    m_dxErrorProvider.SetError(txtDailyTankFtTop, Nothing)
                    Dim txtDailyTankInchTopName As String = String.Format("m_txtDailyTankInchTop{0}", i + 1)
                    txtDailyTankInchTop = CType(m_pnlDailyTanks.Controls.Find(txtDailyTankInchTopName, True)(0), DevExpress.XtraEditors.TextEdit)
                    m_dxErrorProvider.SetError(txtDailyTankInchTop, Nothing)
                    Dim txtDailyTankFtBottomName As String = String.Format("m_txtDailyTankFtBottom{0}", i + 1)
                    txtDailyTankFtBottom = CType(m_pnlDailyTanks.Controls.Find(txtDailyTankFtBottomName, True)(0), DevExpress.XtraEditors.TextEdit)
                    m_dxErrorProvider.SetError(txtDailyTankFtBottom, Nothing)
                    Dim txtDailyTankInchBottomName As String = String.Format("m_txtDailyTankInchBottom{0}", i + 1)
                    txtDailyTankInchBottom = CType(m_pnlDailyTanks.Controls.Find(txtDailyTankInchBottomName, True)(0), DevExpress.XtraEditors.TextEdit)
                    m_dxErrorProvider.SetError(txtDailyTankInchBottom, Nothing)

                    ' Colours are reset to the normal window colour first, so that a yellow
                    ' highlight from a tank previously in this slot does not carry over.
                    txtDailyTankFtTop.BackColor = SystemColors.Window
                    txtDailyTankInchTop.BackColor = SystemColors.Window
                    txtDailyTankFtBottom.BackColor = SystemColors.Window
                    txtDailyTankInchBottom.BackColor = SystemColors.Window
                    ' The 1-based tank number as text, used to build the column name TankGauge1
                    ' through TankGauge12 on the daily row.
                    sTankNo = (i + 1).ToString().Trim()
                    ' A tank counts as configured only when its Type has a value. Rows without a
                    ' Type are hidden and cleared in the Else branch.
                    If Not Util.IsNothing3(rowEquipTank.Item("Type")) Then
                        sUse = Util.MNStr(rowEquipTank.Item("Use"))
                        gbDailyTank.Visible = True
                        ' The raw column value is passed as an Object, so a DBNull gauge reaches
                        ' the helper and empties all four editors.
                        prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowCurrentDailySummary.Item("TankGauge" & sTankNo), txtDailyTankFtTop, txtDailyTankInchTop, txtDailyTankFtBottom, txtDailyTankInchBottom)
                        lblTankBbl.Text = Util.MNStr(rowEquipTank.Item("Description"))
                        ' Vertical tanks show the use, the barrels per inch to two decimals and
                        ' the first letter of CalcMethod in upper case. For example, OIL with
                        ' 1.6667 and CalcMethod "strap" gives "OIL / 1.67S". Any other type shows
                        ' the use followed by "/ H".
                        If Util.MNStr(rowEquipTank.Item("Type")) = "VERTICAL" Then
                            lblTankUse.Text = sUse & " / " & Util.MNDbl(rowEquipTank.Item("BblPerInch")).ToString("0.00") & UCase(Strings.Left(Util.MNStr(rowEquipTank.Item("CalcMethod")), 1))
                        Else
                            lblTankUse.Text = sUse & " / " & "H"
                        End If
                        lblPurchNo.Text = Util.MNStr(rowEquipTank.Item("PurchaseNo"))
                        ' The stock label is blanked here; prvDisplayTankStock fills it in
                        ' separately.
                        lblTankInventory.Text = ""
                        ' Oil tanks highlight the top gauge editors and water tanks highlight the
                        ' bottom ones. Any other use leaves all four editors in the window colour
                        ' set above.
                        Select Case sUse
                            Case "OIL"
                                txtDailyTankFtTop.BackColor = Color.Yellow
                                txtDailyTankInchTop.BackColor = Color.Yellow
                            Case "WATER"
                                txtDailyTankFtBottom.BackColor = Color.Yellow
                                txtDailyTankInchBottom.BackColor = Color.Yellow
                        End Select
                    Else
                        ' An unconfigured tank gets a "<None>" use label, empty editors and a
                        ' hidden group box.
                        lblTankUse.Text = "<None>"
                        lblTankBbl.Text = ""
                        lblPurchNo.Text = ""
                        lblTankInventory.Text = ""
                        gbDailyTank.Visible = False
                        txtDailyTankFtTop.Text = ""
                        txtDailyTankInchTop.Text = ""
                        txtDailyTankFtBottom.Text = ""
                        txtDailyTankInchBottom.Text = ""
                    End If
                Else
                    ' Only the group box is looked up for an empty slot; its labels and editors
                    ' are left as they were.
                    Dim txtDailyTankMainName As String = String.Format("m_gbTank{0}", i + 1)
                    gbDailyTank = CType(m_pnlDailyTanks.Controls.Find(txtDailyTankMainName, True)(0), GroupBox)
                    gbDailyTank.Visible = False
                End If
            Next
        Catch ex As System.Exception
            ' Any failure during the layout, such as a missing control name, is reported through
            ' Msg2.ErrMsg. Slots already processed keep their new state.
            Msg2.ErrMsg(ex, "")
        End Try

    End Sub
    ''' <summary>
    ''' Shows oil and water stock for tank iTankNo in lblTankStock plus that number, each rounded to
    ''' one decimal. For example, 120.46 and 3 display as "120.5 / 3.0".
    ''' </summary>
    Private Sub prvDisplayTankStock(ByVal iTankNo As Integer, ByVal dOilStockTank As Double, ByVal dWaterStockTank As Double)
        Dim lblTankStock As Label
        Dim lblTankStockName As String = String.Format("lblTankStock{0}", iTankNo)
        lblTankStock = CType(m_pnlDailyTanks.Controls.Find(lblTankStockName, True)(0), Label)
        lblTankStock.Text = dOilStockTank.ToString("0.0") & " / " & dWaterStockTank.ToString("0.0")
    End Sub
    ''' <summary>
    ''' Copies each non-null TankGauge1 to TankGauge12 value into its four editors. A tank whose
    ''' column is null is skipped, so its editors keep whatever text they already had.
    ''' </summary>
    Private Sub prvDisplayDailySummaryDataOnDailyTanks(ByVal rowDailySummary As DSWinPumperPal.DailyRow)
        If Not rowDailySummary.IsTankGauge1Null Then
            prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge1, m_txtDailyTankFtTop1, m_txtDailyTankInchTop1, m_txtDailyTankFtBottom1, m_txtDailyTankInchBottom1)
        End If

        If Not rowDailySummary.IsTankGauge2Null Then
            prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge2, m_txtDailyTankFtTop2, m_txtDailyTankInchTop2, m_txtDailyTankFtBottom2, m_txtDailyTankInchBottom2)
        End If


        If Not rowDailySummary.IsTankGauge3Null Then
            prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge3, m_txtDailyTankFtTop3, m_txtDailyTankInchTop3, m_txtDailyTankFtBottom3, m_txtDailyTankInchBottom3)
        End If


        If Not rowDailySummary.IsTankGauge4Null Then
            prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge4, m_txtDailyTankFtTop4, m_txtDailyTankInchTop4, m_txtDailyTankFtBottom4, m_txtDailyTankInchBottom4)
        End If


        If Not rowDailySummary.IsTankGauge5Null Then
            prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge5, m_txtDailyTankFtTop5, m_txtDailyTankInchTop5, m_txtDailyTankFtBottom5, m_txtDailyTankInchBottom5)
        End If


        If Not rowDailySummary.IsTankGauge6Null Then
            prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge6, m_txtDailyTankFtTop6, m_txtDailyTankInchTop6, m_txtDailyTankFtBottom6, m_txtDailyTankInchBottom6)
        End If


        If Not rowDailySummary.IsTankGauge7Null Then
            prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge7, m_txtDailyTankFtTop7, m_txtDailyTankInchTop7, m_txtDailyTankFtBottom7, m_txtDailyTankInchBottom7)
        End If


        If Not rowDailySummary.IsTankGauge8Null Then
            prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge8, m_txtDailyTankFtTop8, m_txtDailyTankInchTop8, m_txtDailyTankFtBottom8, m_txtDailyTankInchBottom8)
        End If


        If Not rowDailySummary.IsTankGauge9Null Then
            prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge9, m_txtDailyTankFtTop9, m_txtDailyTankInchTop9, m_txtDailyTankFtBottom9, m_txtDailyTankInchBottom9)
        End If

        If Not rowDailySummary.IsTankGauge10Null Then
            prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge10, m_txtDailyTankFtTop10, m_txtDailyTankInchTop10, m_txtDailyTankFtBottom10, m_txtDailyTankInchBottom10)
        End If


        If Not rowDailySummary.IsTankGauge11Null Then
            prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge11, m_txtDailyTankFtTop11, m_txtDailyTankInchTop11, m_txtDailyTankFtBottom11, m_txtDailyTankInchBottom11)
        End If


        If Not rowDailySummary.IsTankGauge12Null Then
            prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge12, m_txtDailyTankFtTop12, m_txtDailyTankInchTop12, m_txtDailyTankFtBottom12, m_txtDailyTankInchBottom12)
        End If
    End Sub
    ''' <summary>
    ''' Refreshes gauge editors only for tanks that have an EquipmentTank row, driving the choice
    ''' from TankNo rather than from null checks on the daily row. Tank numbers outside 1 to 12 fall
    ''' through the Select Case and are ignored.
    ''' </summary>
    Private Sub prvDisplayDailySummaryDataOnDailyTanks2(ByVal rowDailySummary As DSWinPumperPal.DailyRow)
        Dim dvEquipTanks As New DataView(m_dsWinPumperPal.EquipmentTank)
        Dim rowEquipTank As DSWinPumperPal.EquipmentTankRow
        For Each rowView As DataRowView In dvEquipTanks
            rowEquipTank = CType(rowView.Row, DSWinPumperPal.EquipmentTankRow)
            Select Case rowEquipTank.TankNo
                Case 1
                    prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge1, m_txtDailyTankFtTop1, m_txtDailyTankInchTop1, m_txtDailyTankFtBottom1, m_txtDailyTankInchBottom1)
                Case 2
                    prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge2, m_txtDailyTankFtTop2, m_txtDailyTankInchTop2, m_txtDailyTankFtBottom2, m_txtDailyTankInchBottom2)
                Case 3
                    prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge3, m_txtDailyTankFtTop3, m_txtDailyTankInchTop3, m_txtDailyTankFtBottom3, m_txtDailyTankInchBottom3)
                Case 4
                    prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge4, m_txtDailyTankFtTop4, m_txtDailyTankInchTop4, m_txtDailyTankFtBottom4, m_txtDailyTankInchBottom4)
                Case 5
                    prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge5, m_txtDailyTankFtTop5, m_txtDailyTankInchTop5, m_txtDailyTankFtBottom5, m_txtDailyTankInchBottom5)
                Case 6
                    prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge6, m_txtDailyTankFtTop6, m_txtDailyTankInchTop6, m_txtDailyTankFtBottom6, m_txtDailyTankInchBottom6)
                Case 7
                    prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge7, m_txtDailyTankFtTop7, m_txtDailyTankInchTop7, m_txtDailyTankFtBottom7, m_txtDailyTankInchBottom7)
                Case 8
                    prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge8, m_txtDailyTankFtTop8, m_txtDailyTankInchTop8, m_txtDailyTankFtBottom8, m_txtDailyTankInchBottom8)
                Case 9
                    prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge9, m_txtDailyTankFtTop9, m_txtDailyTankInchTop9, m_txtDailyTankFtBottom9, m_txtDailyTankInchBottom9)
                Case 10
                    prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge10, m_txtDailyTankFtTop10, m_txtDailyTankInchTop10, m_txtDailyTankFtBottom10, m_txtDailyTankInchBottom10)
                Case 11
                    prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge11, m_txtDailyTankFtTop11, m_txtDailyTankInchTop11, m_txtDailyTankFtBottom11, m_txtDailyTankInchBottom11)
                Case 12
                    prvDisplayDailySummaryTanksFieldsOnDailyTanks(rowDailySummary.TankGauge12, m_txtDailyTankFtTop12, m_txtDailyTankInchTop12, m_txtDailyTankFtBottom12, m_txtDailyTankInchBottom12)
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Parses one stored gauge into the top and bottom feet and inch editors. For example,
    ''' "10-7.2/1-3" splits on "/" into "10-7.2" and "1-3", then each part splits on "-". The result
    ''' is top feet "10", top inches "7.2", bottom feet "1" and bottom inches "3.0".
    ''' </summary>
    Private Sub prvDisplayDailySummaryTanksFieldsOnDailyTanks(ByVal oTankGauge As Object, ByVal txtDailyTankFtTop As DevExpress.XtraEditors.TextEdit, ByVal txtDailyTankInchTop As DevExpress.XtraEditors.TextEdit, ByVal txtDailyTankFtBottom As DevExpress.XtraEditors.TextEdit, ByVal txtDailyTankInchBottom As DevExpress.XtraEditors.TextEdit)
        Dim sString As String = ""
        ' Null or empty stored values clear all four editors, so a tank with no gauge never shows
        ' stale numbers.
        If Util.IsNothing2(oTankGauge) Then
            txtDailyTankFtTop.Text = ""
            txtDailyTankInchTop.Text = ""
            txtDailyTankFtBottom.Text = ""
            txtDailyTankInchBottom.Text = ""
        Else
            sString = CStr(oTankGauge)
            Dim strTank() As String = sString.Trim().Split("/"c)
            Dim strTopString As String = strTank(0).Trim()
            Dim strTop() As String = strTopString.Split("-"c)
            ' A text that starts with "/", as written for a bottom-only gauge, leaves an empty top
            ' part, so the top editors are cleared. Val turns non-numeric text into 0.
            If strTopString.Trim().Length > 0 Then
                txtDailyTankFtTop.Text = Format(Val(strTop(0)), "0")
                If strTop.Length > 1 Then
                    txtDailyTankInchTop.Text = Format(Val(strTop(1)), "0.0")
                Else
                    txtDailyTankInchTop.Text = ""
                End If
            Else
                txtDailyTankFtTop.Text = ""
                txtDailyTankInchTop.Text = ""
            End If
            ' Without a "/" there is no bottom part, so a value such as "10-7.2" fills only the
            ' top editors and clears the bottom ones.
            If strTank.Count > 1 Then
                Dim strBottomString As String = strTank(1).Trim()
                Dim strBottom() As String = strBottomString.Split("-"c)
                txtDailyTankFtBottom.Text = Format(Val(strBottom(0)), "0")
                If strBottom.Length > 1 Then
                    txtDailyTankInchBottom.Text = Format(Val(strBottom(1)), "0.0")
                Else
                    txtDailyTankInchBottom.Text = ""
                End If
            Else
                txtDailyTankFtBottom.Text = ""
                txtDailyTankInchBottom.Text = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs when the tanks view loses focus. It writes the editor contents of tanks 1 up to
    ''' m_iEquipNoTanks into the current daily row and then saves it. Higher-numbered TankGauge
    ''' columns are not touched. The columns are set before prvSaveDailySummary so that the save
    ''' includes them. The selected flag is cleared only when a current row exists.
    ''' </summary>
    Private Sub prvDailyTanksDeselected()

        Dim rowDailySummary As DSWinPumperPal.DailyRow = prvGetCurrentDailySummaryRow()
        If rowDailySummary IsNot Nothing Then
            If m_iEquipNoTanks >= 1 Then
                rowDailySummary.TankGauge1 = CStr(prvSaveDailyTanksOnDailySummaryTanksField(m_txtDailyTankFtTop1, m_txtDailyTankInchTop1, m_txtDailyTankFtBottom1, m_txtDailyTankInchBottom1))
            End If
            If m_iEquipNoTanks >= 2 Then
                rowDailySummary.TankGauge2 = CStr(prvSaveDailyTanksOnDailySummaryTanksField(m_txtDailyTankFtTop2, m_txtDailyTankInchTop2, m_txtDailyTankFtBottom2, m_txtDailyTankInchBottom2))
            End If
            If m_iEquipNoTanks >= 3 Then
                rowDailySummary.TankGauge3 = CStr(prvSaveDailyTanksOnDailySummaryTanksField(m_txtDailyTankFtTop3, m_txtDailyTankInchTop3, m_txtDailyTankFtBottom3, m_txtDailyTankInchBottom3))
            End If
            If m_iEquipNoTanks >= 4 Then
                rowDailySummary.TankGauge4 = CStr(prvSaveDailyTanksOnDailySummaryTanksField(m_txtDailyTankFtTop4, m_txtDailyTankInchTop4, m_txtDailyTankFtBottom4, m_txtDailyTankInchBottom4))
            End If
            If m_iEquipNoTanks >= 5 Then
                rowDailySummary.TankGauge5 = CStr(prvSaveDailyTanksOnDailySummaryTanksField(m_txtDailyTankFtTop5, m_txtDailyTankInchTop5, m_txtDailyTankFtBottom5, m_txtDailyTankInchBottom5))
            End If
            If m_iEquipNoTanks >= 6 Then
                rowDailySummary.TankGauge6 = CStr(prvSaveDailyTanksOnDailySummaryTanksField(m_txtDailyTankFtTop6, m_txtDailyTankInchTop6, m_txtDailyTankFtBottom6, m_txtDailyTankInchBottom6))
            End If
            If m_iEquipNoTanks >= 7 Then
                rowDailySummary.TankGauge7 = CStr(prvSaveDailyTanksOnDailySummaryTanksField(m_txtDailyTankFtTop7, m_txtDailyTankInchTop7, m_txtDailyTankFtBottom7, m_txtDailyTankInchBottom7))
            End If
            If m_iEquipNoTanks >= 8 Then
                rowDailySummary.TankGauge8 = CStr(prvSaveDailyTanksOnDailySummaryTanksField(m_txtDailyTankFtTop8, m_txtDailyTankInchTop8, m_txtDailyTankFtBottom8, m_txtDailyTankInchBottom8))
            End If
            If m_iEquipNoTanks >= 9 Then
                rowDailySummary.TankGauge9 = CStr(prvSaveDailyTanksOnDailySummaryTanksField(m_txtDailyTankFtTop9, m_txtDailyTankInchTop9, m_txtDailyTankFtBottom9, m_txtDailyTankInchBottom9))
            End If
            If m_iEquipNoTanks >= 10 Then
                rowDailySummary.TankGauge10 = CStr(prvSaveDailyTanksOnDailySummaryTanksField(m_txtDailyTankFtTop10, m_txtDailyTankInchTop10, m_txtDailyTankFtBottom10, m_txtDailyTankInchBottom10))
            End If
            If m_iEquipNoTanks >= 11 Then
                rowDailySummary.TankGauge11 = CStr(prvSaveDailyTanksOnDailySummaryTanksField(m_txtDailyTankFtTop11, m_txtDailyTankInchTop11, m_txtDailyTankFtBottom11, m_txtDailyTankInchBottom11))
            End If
            If m_iEquipNoTanks >= 12 Then
                rowDailySummary.TankGauge12 = CStr(prvSaveDailyTanksOnDailySummaryTanksField(m_txtDailyTankFtTop12, m_txtDailyTankInchTop12, m_txtDailyTankFtBottom12, m_txtDailyTankInchBottom12))
            End If
            prvSaveDailySummary()
            m_bIsDailyTanksSelected = False
        End If
    End Sub
    ''' <summary>
    ''' Builds the stored gauge text from four editors. With all four filled the result is
    ''' "ft-in/ft-in", for example "10-7.2/1-3.0". With only the top pair filled it is "10-7.2", and
    ''' with only the bottom pair it is "/1-3.0", where the leading slash keeps the bottom reading
    ''' in the second position when parsed. Any other mix, such as feet without inches, returns an
    ''' empty string.
    ''' </summary>
    Private Function prvSaveDailyTanksOnDailySummaryTanksField(ByVal txtDailyTankFtTop As DevExpress.XtraEditors.TextEdit, ByVal txtDailyTankInchTop As DevExpress.XtraEditors.TextEdit, ByVal txtDailyTankFtBottom As DevExpress.XtraEditors.TextEdit, ByVal txtDailyTankInchBottom As DevExpress.XtraEditors.TextEdit) As Object
        Dim sString As String = ""
        If Not String.IsNullOrEmpty(txtDailyTankFtTop.Text) And Not String.IsNullOrEmpty(txtDailyTankInchTop.Text) And Not String.IsNullOrEmpty(txtDailyTankFtBottom.Text) And Not String.IsNullOrEmpty(txtDailyTankInchBottom.Text) Then
            sString = String.Format("{0}-{1}/{2}-{3}", txtDailyTankFtTop.Text, txtDailyTankInchTop.Text, txtDailyTankFtBottom.Text, txtDailyTankInchBottom.Text)
        ElseIf Not String.IsNullOrEmpty(txtDailyTankFtTop.Text) And Not String.IsNullOrEmpty(txtDailyTankInchTop.Text) Then
            sString = String.Format("{0}-{1}", txtDailyTankFtTop.Text, txtDailyTankInchTop.Text)
        ElseIf Not String.IsNullOrEmpty(txtDailyTankFtBottom.Text) And Not String.IsNullOrEmpty(txtDailyTankInchBottom.Text) Then
            sString = String.Format("/{0}-{1}", txtDailyTankFtBottom.Text, txtDailyTankInchBottom.Text)
        End If
        Return sString
    End Function
    ''' <summary>
    ''' Validates one gauge reading where the digits after the decimal point of an inch value are a
    ''' quarter count, not a fraction. For example, 7.2 means 7 inches and 2 quarters, or 7.5
    ''' inches. bTop selects which side's quarter and inch limits are checked, and the
    ''' top-versus-bottom comparison always runs.
    ''' </summary>
    Private Function prvValidateDailyTankFieldsOnTank(ByVal bTop As Boolean, ByVal dFeetTop As Decimal, ByVal dInchTop As Decimal, ByVal dFeetBottom As Decimal, ByVal dInchBottom As Decimal, ByRef strOutputMessage As String) As Boolean
        Dim bValid As Boolean = False
        Dim dBottomCheck As Double
        Dim dQuarterTop As Decimal
        Dim dQuarterBottom As Decimal
        Dim dTopCheck As Double
        dQuarterTop = Nothing
        dQuarterBottom = Nothing
        ' The inch value is split as text at the decimal point. Both parts are parsed back as
        ' Decimal, so 7.2 gives inches 7 and quarter 2, while 7.25 gives quarter 25 and is
        ' rejected below.
        If dInchTop.ToString.IndexOf(".") <> -1 Then
            dQuarterTop = CDec(dInchTop.ToString.Substring(dInchTop.ToString.IndexOf(".") + 1))
            dInchTop = CDec(dInchTop.ToString.Substring(0, dInchTop.ToString.IndexOf(".")))
        End If
        If dInchBottom.ToString.IndexOf(".") <> -1 Then
            dQuarterBottom = CDec(dInchBottom.ToString.Substring(dInchBottom.ToString.IndexOf(".") + 1))
            dInchBottom = CDec(dInchBottom.ToString.Substring(0, dInchBottom.ToString.IndexOf(".")))
        End If
        If bTop Then
            ' Quarters may be 0 to 3 and whole inches 0 to 11. The message wording for inches
            ' matches the check, since 11 is the largest accepted value.
            If dQuarterTop > 3 Then
                strOutputMessage = "Quarter Cannot Be Greater Than 3"
                Return False
            ElseIf dInchTop > 11 Then
                strOutputMessage = "Inches can not be Greater Than or equal to 12"
                Return False
            End If
        Else
            If dQuarterBottom > 3 Then
                strOutputMessage = "Quarter Cannot Be Greater Than 3"
                Return False
            ElseIf dInchBottom > 11 Then
                strOutputMessage = "Inches can not be Greater Than or equal to 12"
                Return False
            End If
        End If
        ' Both readings are converted to total inches, so 10 ft 7.2 in becomes 120 + 7 + 2 × 0.25
        ' = 127.5.
        dTopCheck = CDbl(((dFeetTop * 12) + dInchTop)) + ((CDbl(dQuarterTop) * (0.25)))
        dBottomCheck = CDbl(((dFeetBottom * 12) + dInchBottom)) + ((CDbl(dQuarterBottom) * (0.25)))
        ' A top reading of zero or less skips the ordering check. That lets a bottom-only gauge
        ' pass even though its top is below its bottom.
        If dTopCheck < dBottomCheck And dTopCheck > 0.0 Then
            strOutputMessage = "Top gauge must be equal to or greater than bottom gauge"
            bValid = False
        Else
            bValid = True
        End If
        Return bValid
    End Function
    ''' <summary>
    ''' Checks that a top reading, in feet and inch-with-quarter form, does not exceed the tank
    ''' height recorded in feet. For example, with a height of 15 ft the limit is 180 inches. A
    ''' reading of 15 ft 0.1 in gives 180.25 and fails, while 15 ft 0 in passes.
    ''' </summary>
    Private Function prvValidateDailyTanksHeight(ByVal nTankNo As Integer, ByVal dFeet As Decimal, ByVal dInch As Decimal, ByRef strOutputMessage As String) As Boolean
        Dim bValid As Boolean = False
        Dim dHeightTank As Double
        Dim dQuarter As Decimal
        dQuarter = Nothing
        If dInch.ToString.IndexOf(".") <> -1 Then
            dQuarter = CDec(dInch.ToString.Substring(dInch.ToString.IndexOf(".") + 1))
            dInch = CDec(dInch.ToString.Substring(0, dInch.ToString.IndexOf(".")))
        End If
        Dim dTopCheck As Double
        dTopCheck = CDbl(((dFeet * 12) + dInch)) + ((CDbl(dQuarter) * (0.25)))
        ' The height is 0 when no EquipmentTank row matches, so any positive reading fails for
        ' such a tank number.
        dHeightTank = prvGetTankHeight(nTankNo)
        If dHeightTank * 12 < dTopCheck Then
            strOutputMessage = String.Format("Top gauge cannot be higher than the height of the tank. Tank Height is {0} Ft", dHeightTank)
            bValid = False
        Else
            strOutputMessage = ""
            bValid = True
        End If
        Return bValid
    End Function
    ''' <summary>
    ''' Returns the Height of the first current EquipmentTank row whose TankNo matches, converted
    ''' through Util.MNDbl, or 0.0 when there is none.
    ''' </summary>
    Private Function prvGetTankHeight(ByVal TankNo As Integer) As Double
        Dim dTankHeight As Double = 0.0
        Dim dvEquipmentTank As New DataView(m_dsWinPumperPal.EquipmentTank, "TankNo=" & TankNo.ToString, "", DataViewRowState.CurrentRows)
        If dvEquipmentTank.Count > 0 Then
            dTankHeight = Util.MNDbl(dvEquipmentTank(0).Item("Height"))
        Else
            dTankHeight = 0.0
        End If
        Return dTankHeight
    End Function
    ''' <summary>
    ''' Returns the first current EquipmentTank row with the given TankNo, or Nothing when no row
    ''' matches.
    ''' </summary>
    Private Function prvGetTankRow(ByVal TankNo As Integer) As DSWinPumperPal.EquipmentTankRow
        Dim dTankHeight As Double = 0.0
        Dim dvEquipmentTank As New DataView(m_dsWinPumperPal.EquipmentTank, "TankNo=" & TankNo.ToString, "", DataViewRowState.CurrentRows)
        If dvEquipmentTank.Count > 0 Then
            Return CType(dvEquipmentTank(0).Row, DSWinPumperPal.EquipmentTankRow)
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' Reloads the well test rows for one property and date when bDB is set. The table is cleared
    ''' first, so rows from a previously loaded property or date do not remain alongside the new
    ''' ones. The prompt flag reset and the enabling of the add button happen even when bDB is off.
    ''' </summary>
    Private Sub prvLoadDailyWellTest(ByVal sPropertyNumber As String, ByVal dtmDate As Date)
        If bDB Then
            Dim DailyWellTestTableAdapter1 As New DailyWellTestTableAdapter
            DailyWellTestTableAdapter1.Connection.ConnectionString = sConnString
            m_dsWinPumperPal.DailyWellTest.Clear()
            DailyWellTestTableAdapter1.FillByID(m_dsWinPumperPal.DailyWellTest, sPropertyNumber, dtmDate)
        End If
        bSuppressDatePrompt = False
        btnAddWelltest.Enabled = True
    End Sub
    ''' <summary>
    ''' When IsMessage is set, the user is asked only if the well test has changes. Yes saves
    ''' through the parameterless overload. No marks the daily tabs for reload and refills the well
    ''' test from the database, which drops the edits. With no changes nothing happens. When
    ''' IsMessage is false the save runs unconditionally without asking.
    ''' </summary>
    Private Sub prvSaveDailyWellTest(ByVal IsMessage As Boolean)
        If IsMessage Then
            If prvCheckForChangesDailyWellTest() Then
                If Msg2.YesNoQuestionMsg("Want to save Welltest?", sApp, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                    prvSaveDailyWellTest()
                Else
                    m_bsReloadDailyTabs = True
                    prvLoadDailyWellTest(m_sPropertyNumber, m_dtmDate)
                End If
            End If
        Else
            prvSaveDailyWellTest()
        End If
    End Sub
End Class
End Namespace
