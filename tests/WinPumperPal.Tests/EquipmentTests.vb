Imports System.Reflection
Imports System.Windows.Forms
Imports WinPumperPal_DataAccessPkg

' The Equipment tab's jobs, through the main window on a copy of the demo route (lease 42-001,
' whose equipment set is dated 7/1/2009; the working day is 8/5/2009): its buttons are clicked,
' the date asked by dfrmEquipmentDate2 and the Yes/No questions are answered as a user would.
Public Class EquipmentTests
    Implements IDisposable

    Private Const BindingAll As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    Private ReadOnly m_sFolder As String = Path.Combine(Path.GetTempPath(), "equip-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly m_sConnString As String
    Private ReadOnly m_frm As Global.WinPumperPal.WinPumperPal
    Private ReadOnly m_timer As New Timer With {.Interval = 50}
    Private m_dtmAnswer As Date
    Private ReadOnly m_lstQuestions As New List(Of String)

    Public Sub New()
        Directory.CreateDirectory(m_sFolder)
        Dim sRoute As String = Path.Combine(m_sFolder, "DEMO_0001.sdf")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Templates", "DEMO_0001.sdf"), sRoute)
        m_sConnString = "Data Source=" & sRoute

        ' What Main sets up before it shows the window.
        prvSetGlobal("sAppFolder", AppDomain.CurrentDomain.BaseDirectory)
        prvSetGlobal("sLastRoute", sRoute)
        prvSetGlobal("sDataFileSpec", sRoute)
        prvSetGlobal("sConnString", m_sConnString)
        prvSetGlobal("bDB", True)
        prvSetGlobal("dtmNow", #8/5/2009#)
        prvSetGlobal("AppIni", New Global.WinPumperPal.IniFile(Path.Combine(m_sFolder, "PumperPal.ini")))
        prvSetGlobal("UserIni", New Global.WinPumperPal.IniFile(Path.Combine(m_sFolder, "PumperPalUser.ini")))

        AddHandler m_timer.Tick, AddressOf prvAnswerDialogs
        m_timer.Start()
        m_frm = New Global.WinPumperPal.WinPumperPal()
        m_frm.Show()
        prvControl(Of TabControl)("m_tbMain").SelectedIndex = 2   ' Equipment
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_timer.Stop()
        m_frm.Dispose()
        Try
            Directory.Delete(m_sFolder, True)
        Catch ex As IOException
        End Try
    End Sub

    ' A compressor record is added for a new date (a copy of the shown one), saved, shown again by
    ' choosing its date after another was added, and deleted after the Yes/No question.
    <Fact>
    Public Sub Compressor_AddSaveChooseDateDelete()
        prvControl(Of TabControl)("m_tbEquipment").SelectedIndex = 5
        Dim bs As BindingSource = prvControl(Of BindingSource)("m_bsEquipmentCompressor")

        prvAdd("btnAddCompressor", #8/1/2009#)
        bs.Current("CompressorUnitNo") = "C-1"
        prvClick("btnSaveCompressor")
        prvAdd("btnAddCompressor", #8/3/2009#)
        Assert.Equal("C-1", bs.Current("CompressorUnitNo"))
        bs.Current("CompressorUnitNo") = "C-2"
        prvClick("btnSaveCompressor")
        Assert.Equal(New String() {"8/1/2009 C-1", "8/3/2009 C-2"}, prvStored("SELECT [Date], CompressorUnitNo FROM EquipmentCompressor WHERE PropertyNumber = '42-001' ORDER BY [Date]"))

        prvControl(Of DevExpress.XtraEditors.LookUpEdit)("cboEquipmentCompressorDate").EditValue = #8/1/2009#
        Assert.Equal(#8/1/2009#, bs.Current("Date"))
        Assert.Equal("C-1", bs.Current("CompressorUnitNo"))

        prvClick("btnDeleteCompressor")
        Assert.Single(m_lstQuestions)
        Assert.Equal(New String() {"8/3/2009 C-2"}, prvStored("SELECT [Date], CompressorUnitNo FROM EquipmentCompressor WHERE PropertyNumber = '42-001'"))
        Assert.Equal(#8/3/2009#, bs.Current("Date"))
    End Sub

    ' A new tank set dated 8/2/2009 starts as a copy of the 7/1 set (two vertical tanks); two more
    ' tanks filled in and saved are read back when the date is chosen again.
    <Fact>
    Public Sub Tanks_SetSavedForADate_ReadBack()
        prvControl(Of TabControl)("m_tbEquipment").SelectedIndex = 2
        prvAdd("btnAddTanks", #8/2/2009#)
        Assert.Empty(m_lstQuestions)

        Dim grd As DataGridView = prvControl(Of DataGridView)("grdEquipTanks")
        Assert.Equal(12, grd.Rows.Count)
        For Each nRow As Integer In {2, 3}
            Dim dr As DataRowView = CType(grd.Rows(nRow).DataBoundItem, DataRowView)
            dr("Type") = "VERTICAL"
            dr("CalcMethod") = "BBL/INCH"
            dr("Height") = 15
            dr("BblPerInch") = 1.5
            dr("Description") = "Tank " & (nRow + 1)
            dr("Use") = "WATER"
        Next
        prvClick("btnSaveTanks")

        Dim cbo As ComboBox = prvControl(Of ComboBox)("cboEquipDateTanks")
        cbo.SelectedIndex = cbo.Items.Count - 1   ' 7/1/2009, the oldest
        cbo.SelectedIndex = 0                     ' 8/2/2009
        Dim dt As DataTable = prvControl(Of DataSet)("m_dsWinPumperPal").Tables("EquipmentTank")
        Assert.Equal(12, dt.Rows.Count)
        Assert.All(dt.Rows.Cast(Of DataRow), Sub(dr) Assert.Equal(#8/2/2009#, dr("Date")))
        Assert.Equal(New String() {"1 VERTICAL 400 BBL OIL OIL", "2 VERTICAL 400 BBL WATER WATER", "3 VERTICAL Tank 3 WATER", "4 VERTICAL Tank 4 WATER"},
                     prvStored("SELECT TankNo, Type, Description, [Use] FROM EquipmentTank WHERE PropertyNumber = '42-001' AND [Date] = '8/2/2009' AND Type <> '<None>' ORDER BY TankNo"))
        Assert.Equal(12, prvStored("SELECT TankNo FROM EquipmentTank WHERE PropertyNumber = '42-001' AND [Date] = '8/2/2009'").Length)
        Assert.Empty(m_lstQuestions)
    End Sub

    ' A tank given a type and the WIDTH method in the grid is opened for its sizes, and its volume
    ' follows them: 12 ft wide is 12^2 / 85.7 = 1.680 bbl per inch, 20 ft high 240 in, 403.3 bbl.
    <Fact>
    Public Sub TankGrid_TypeMethodAndSizes_GiveTheVolume()
        prvControl(Of TabControl)("m_tbEquipment").SelectedIndex = 2
        Dim grd As DataGridView = prvControl(Of DataGridView)("grdEquipTanks")
        prvAdd("btnAddTanks", #8/2/2009#)
        Assert.True(grd.Rows(2).Cells("Width2").ReadOnly)   ' tank 3 has no type yet

        prvEditCell(grd, 2, "Type", "VERTICAL")
        prvEditCell(grd, 2, "CalcMethod", "WIDTH")
        Assert.False(grd.Rows(2).Cells("Width2").ReadOnly)
        Assert.True(grd.Rows(2).Cells("BarrelsPerInch").ReadOnly)
        prvEditCell(grd, 2, "Width2", "12")
        prvEditCell(grd, 2, "Height2", "20")
        grd.CurrentCell = grd.Rows(3).Cells("Height2")

        Assert.Equal(1.68, CDbl(grd.Rows(2).Cells("BarrelsPerInch").Value), 2)
        Assert.Equal(403.3, CDbl(grd.Rows(2).Cells("CalcVolume").Value), 1)
        Assert.Empty(m_lstQuestions)
    End Sub

    ' The coefficient of a linear chart's orifice meter (flange taps, 1.000 in plate in a 2.067 in
    ' tube, 0.7 gravity, 14.65 psia and 60 F base): C' = 338.17 d^2 Cd / Sqrt(1 - Beta^4) Fpb Fg
    ' with Cd about 0.605 at Beta 0.484, times 0.024 for Mcfd, is 6.06.
    <Fact>
    Public Sub GasMeter_CoefficientFromPlateAndTubeSizes()
        prvControl(Of TabControl)("m_tbEquipment").SelectedIndex = 1
        prvControl(Of ComboBox)("cboEquipGasMeterType").SelectedValue = "LINEAR"
        prvControl(Of DevExpress.XtraEditors.CheckEdit)("chkEquipGasMeterCalcCoef").Checked = True
        prvControl(Of ComboBox)("cboEquipGasMeterCalcType").Text = "SIMPLE"
        prvControl(Of ComboBox)("cboEquipGasMeterTapType").SelectedValue = "FLANGE"
        prvControl(Of Control)("txtEquipGasMeterTubeDia").Text = "2.067"
        prvControl(Of Control)("txtEquipGasMeterPlateSize").Text = "1.000"
        prvControl(Of Control)("txtEquipGasMeterPresBase").Text = "14.65"
        prvControl(Of Control)("txtEquipGasMeterTempBase").Text = "60"
        prvControl(Of Control)("txtEquipGasMeterSpecificGravity").Text = "0.7"

        prvClick("btnEquipGasMeterCalcCoef")

        Assert.InRange(CDbl(prvControl(Of DevExpress.XtraEditors.TextEdit)("txtEquipGasMeterCoefficient").EditValue), 6.0, 6.12)
        Assert.Equal("0.4838", prvControl(Of Control)("txtBetaRatio").Text)
        Assert.Empty(m_lstQuestions)
    End Sub

    ' A new equipment date may not hold a record already, nor lie after the working day: the date
    ' is refused with a message and nothing is added.
    <Fact>
    Public Sub Add_OnADateWithARecordOrAfterToday_IsRefused()
        prvControl(Of TabControl)("m_tbEquipment").SelectedIndex = 1
        prvAdd("btnAddGasMeter", #7/1/2009#)
        prvAdd("btnAddGasMeter", #8/6/2009#)

        Assert.Equal(2, m_lstQuestions.Count)
        Assert.Contains("already exists", m_lstQuestions(0))
        Assert.Contains("greater than the current date", m_lstQuestions(1))
        Assert.Equal(New String() {"7/1/2009"}, prvStored("SELECT [Date] FROM EquipmentDataCollected WHERE PropertyNumber = '42-001'"))
        Assert.Equal(New String() {"7/1/2009"}, prvStored("SELECT [Date] FROM EquipmentGasMeter WHERE PropertyNumber = '42-001'"))
    End Sub

    ' A data collected record that collects nothing is not saved.
    <Fact>
    Public Sub DataCollected_NothingChecked_IsNotSaved()
        Dim dr As DataRowView = CType(prvControl(Of BindingSource)("m_bsEquipmentDataCollected").Current, DataRowView)
        For Each dc As DataColumn In dr.Row.Table.Columns
            If dc.ColumnName.StartsWith("EquipDat") And dc.DataType Is GetType(Boolean) Then dr(dc.ColumnName) = False
        Next
        prvClick("btnSaveDataCollected")

        Assert.Single(m_lstQuestions)
        Assert.Equal(New String() {"True True"}, prvStored("SELECT EquipDatGasMeter, EquipDatTanks FROM EquipmentDataCollected WHERE PropertyNumber = '42-001'"))
    End Sub

    ' With EquipSaveDatePrompt on, a change on Data Collected is saved, when the sub-tab is left, on
    ' the date asked for, with no other question; the set of 7/1 stays as it was.
    <Fact>
    Public Sub SaveDatePrompt_LeavingTheSubTab_SavesOnTheDateAsked()
        prvSetGlobal("bEquipSaveDatePrompt", True)
        Try
            prvControl(Of BindingSource)("m_bsEquipmentDataCollected").Current("EquipDatWaterMeter") = True
            m_dtmAnswer = #8/3/2009#
            prvControl(Of TabControl)("m_tbEquipment").SelectedIndex = 1
            Application.DoEvents()
        Finally
            prvSetGlobal("bEquipSaveDatePrompt", False)
        End Try

        Assert.Empty(m_lstQuestions)
        Assert.Equal(New String() {"7/1/2009 False", "8/3/2009 True"}, prvStored("SELECT [Date], EquipDatWaterMeter FROM EquipmentDataCollected WHERE PropertyNumber = '42-001' ORDER BY [Date]"))
    End Sub

    '--- helpers ----------------------------------------------------------------------------------

    Private Shared Sub prvSetGlobal(ByVal sName As String, ByVal value As Object)
        GetType(Global.WinPumperPal.WinPumperPal).Assembly.GetType("WinPumperPal.modMain").GetField(sName, BindingAll).SetValue(Nothing, value)
    End Sub

    ' A control or component of the window (a WithEvents field is a property).
    Private Function prvControl(Of T)(ByVal sName As String) As T
        Dim p As PropertyInfo = GetType(Global.WinPumperPal.WinPumperPal).GetProperty(sName, BindingAll)
        If p IsNot Nothing Then Return CType(p.GetValue(m_frm), T)
        Return CType(GetType(Global.WinPumperPal.WinPumperPal).GetField(sName, BindingAll).GetValue(m_frm), T)
    End Function

    Private Sub prvClick(ByVal sButton As String)
        prvControl(Of Button)(sButton).PerformClick()
        Application.DoEvents()
    End Sub

    ' Edits a grid cell as a user does: a combo cell's value is picked in its drop-down list, a
    ' text cell's typed.
    Private Shared Sub prvEditCell(ByVal grd As DataGridView, ByVal nRow As Integer, ByVal sColumn As String, ByVal sValue As String)
        grd.CurrentCell = grd.Rows(nRow).Cells(sColumn)
        grd.BeginEdit(True)
        If TypeOf grd.EditingControl Is ComboBox Then
            CType(grd.EditingControl, ComboBox).SelectedValue = sValue
            grd.EndEdit()
        Else
            grd.EditingControl.Text = sValue
        End If
    End Sub

    ' Clicks an Add button; the date it asks for is dtmDate.
    Private Sub prvAdd(ByVal sButton As String, ByVal dtmDate As Date)
        m_dtmAnswer = dtmDate
        prvClick(sButton)
    End Sub

    ' Answers the equipment date dialog with m_dtmAnswer and a Yes/No question with Yes; any
    ' other message box is an error the window reported, and fails the test when it is closed.
    Private Sub prvAnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In New ArrayList(Application.OpenForms)
            If TypeOf f Is Global.WinPumperPal.dfrmEquipmentDate2 Then
                CType(f, Global.WinPumperPal.dfrmEquipmentDate2).EquipmentDate = m_dtmAnswer
                f.DialogResult = DialogResult.OK
            ElseIf f.GetType().Name = "MessageBoxForm" Then
                m_lstQuestions.Add(CStr(f.GetType().GetField("msgbox_text", BindingAll).GetValue(f)))
                f.DialogResult = DialogResult.Yes
            End If
        Next
    End Sub

    ' The stored rows of a query, each as its values joined by spaces (dates as M/d/yyyy, empty
    ' values left out).
    Private Function prvStored(ByVal sSql As String) As String()
        Dim db As New SqlDBCE(m_sConnString)
        Dim dt As DataTable = db.ExecuteDt(sSql)
        Return dt.Rows.Cast(Of DataRow).Select(Function(dr) String.Join(" ", dr.ItemArray.Where(Function(o) Not IsDBNull(o)).Select(Function(o) If(TypeOf o Is Date, CDate(o).ToString("M/d/yyyy"), o.ToString())))).ToArray()
    End Function

End Class
