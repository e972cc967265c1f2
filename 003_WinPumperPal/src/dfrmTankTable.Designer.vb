Imports WinPumperPal
Namespace Global.WinPumperPal
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dfrmTankTable
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnAddRow = New System.Windows.Forms.Button()
        Me.btnDeleteRow = New System.Windows.Forms.Button()
        Me.btnInsertRow = New System.Windows.Forms.Button()
        Me.txtFt = New System.Windows.Forms.TextBox()
        Me.txtIn = New System.Windows.Forms.TextBox()
        Me.txtQtr = New System.Windows.Forms.TextBox()
        Me.lblBbl = New System.Windows.Forms.Label()
        Me.grd = New DevExpress.XtraGrid.GridControl()
        Me.DsLorneTo2 = New WinPumperPal_DataAccessPkg.dsPumperPal()
        Me.gv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colIn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQtr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQtrIncr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBblPerIncr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblCommonTanks = New System.Windows.Forms.Label()
        Me.cboCommonTanks = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnLoadCSV = New System.Windows.Forms.Button()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLorneTo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCommonTanks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(48, 478)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(102, 39)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "Ok"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(174, 475)
        Me.btnCalc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(102, 39)
        Me.btnCalc.TabIndex = 2
        Me.btnCalc.Text = "Calc"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(150, 398)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Ft"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(226, 398)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "In"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(305, 398)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Qtr"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(388, 398)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 20)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Bbl"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(426, 478)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(102, 39)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(48, 346)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(102, 39)
        Me.btnClear.TabIndex = 13
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnAddRow
        '
        Me.btnAddRow.Location = New System.Drawing.Point(174, 346)
        Me.btnAddRow.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnAddRow.Name = "btnAddRow"
        Me.btnAddRow.Size = New System.Drawing.Size(102, 39)
        Me.btnAddRow.TabIndex = 14
        Me.btnAddRow.Text = "Add"
        Me.btnAddRow.UseVisualStyleBackColor = True
        '
        'btnDeleteRow
        '
        Me.btnDeleteRow.Location = New System.Drawing.Point(426, 346)
        Me.btnDeleteRow.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnDeleteRow.Name = "btnDeleteRow"
        Me.btnDeleteRow.Size = New System.Drawing.Size(102, 39)
        Me.btnDeleteRow.TabIndex = 16
        Me.btnDeleteRow.Text = "Delete"
        Me.btnDeleteRow.UseVisualStyleBackColor = True
        '
        'btnInsertRow
        '
        Me.btnInsertRow.Location = New System.Drawing.Point(300, 346)
        Me.btnInsertRow.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnInsertRow.Name = "btnInsertRow"
        Me.btnInsertRow.Size = New System.Drawing.Size(102, 39)
        Me.btnInsertRow.TabIndex = 15
        Me.btnInsertRow.Text = "Insert"
        Me.btnInsertRow.UseVisualStyleBackColor = True
        '
        'txtFt
        '
        Me.txtFt.Location = New System.Drawing.Point(136, 425)
        Me.txtFt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFt.Name = "txtFt"
        Me.txtFt.Size = New System.Drawing.Size(48, 26)
        Me.txtFt.TabIndex = 18
        '
        'txtIn
        '
        Me.txtIn.Location = New System.Drawing.Point(217, 425)
        Me.txtIn.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtIn.Name = "txtIn"
        Me.txtIn.Size = New System.Drawing.Size(57, 26)
        Me.txtIn.TabIndex = 19
        '
        'txtQtr
        '
        Me.txtQtr.Location = New System.Drawing.Point(302, 426)
        Me.txtQtr.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtQtr.Name = "txtQtr"
        Me.txtQtr.Size = New System.Drawing.Size(49, 26)
        Me.txtQtr.TabIndex = 20
        '
        'lblBbl
        '
        Me.lblBbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBbl.Location = New System.Drawing.Point(377, 428)
        Me.lblBbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBbl.Name = "lblBbl"
        Me.lblBbl.Size = New System.Drawing.Size(73, 26)
        Me.lblBbl.TabIndex = 21
        '
        'grd
        '
        Me.grd.DataMember = "TankTable"
        Me.grd.DataSource = Me.DsLorneTo2
        Me.grd.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grd.Location = New System.Drawing.Point(30, 68)
        Me.grd.MainView = Me.gv
        Me.grd.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grd.Name = "grd"
        Me.grd.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit})
        Me.grd.Size = New System.Drawing.Size(518, 252)
        Me.grd.TabIndex = 22
        Me.grd.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv})
        '
        'DsLorneTo2
        '
        Me.DsLorneTo2.DataSetName = "dsPumperPal"
        Me.DsLorneTo2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gv
        '
        Me.gv.Appearance.Empty.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.gv.Appearance.Empty.Options.UseBackColor = True
        Me.gv.Appearance.EvenRow.BackColor = System.Drawing.Color.Cyan
        Me.gv.Appearance.EvenRow.Options.UseBackColor = True
        Me.gv.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gv.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFt, Me.colIn, Me.colQtr, Me.colQtrIncr, Me.colBblPerIncr})
        Me.gv.GridControl = Me.grd
        Me.gv.Name = "gv"
        Me.gv.OptionsCustomization.AllowFilter = False
        Me.gv.OptionsCustomization.AllowSort = False
        Me.gv.OptionsView.ColumnAutoWidth = False
        Me.gv.OptionsView.EnableAppearanceEvenRow = True
        Me.gv.OptionsView.ShowGroupPanel = False
        '
        'colFt
        '
        Me.colFt.Caption = "Ft"
        Me.colFt.ColumnEdit = Me.RepositoryItemTextEdit
        Me.colFt.DisplayFormat.FormatString = "0"
        Me.colFt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFt.FieldName = "Ft"
        Me.colFt.Name = "colFt"
        Me.colFt.Visible = True
        Me.colFt.VisibleIndex = 0
        Me.colFt.Width = 41
        '
        'RepositoryItemTextEdit
        '
        Me.RepositoryItemTextEdit.AutoHeight = False
        Me.RepositoryItemTextEdit.Name = "RepositoryItemTextEdit"
        '
        'colIn
        '
        Me.colIn.Caption = "In"
        Me.colIn.ColumnEdit = Me.RepositoryItemTextEdit
        Me.colIn.DisplayFormat.FormatString = "0"
        Me.colIn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIn.FieldName = "In2"
        Me.colIn.Name = "colIn"
        Me.colIn.Visible = True
        Me.colIn.VisibleIndex = 1
        Me.colIn.Width = 39
        '
        'colQtr
        '
        Me.colQtr.Caption = "Qtr"
        Me.colQtr.ColumnEdit = Me.RepositoryItemTextEdit
        Me.colQtr.DisplayFormat.FormatString = "0"
        Me.colQtr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQtr.FieldName = "Qtr"
        Me.colQtr.Name = "colQtr"
        Me.colQtr.Visible = True
        Me.colQtr.VisibleIndex = 2
        Me.colQtr.Width = 49
        '
        'colQtrIncr
        '
        Me.colQtrIncr.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colQtrIncr.AppearanceCell.Options.UseBackColor = True
        Me.colQtrIncr.Caption = "Qtr Incr"
        Me.colQtrIncr.DisplayFormat.FormatString = "0"
        Me.colQtrIncr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQtrIncr.FieldName = "QtrIncr"
        Me.colQtrIncr.Name = "colQtrIncr"
        Me.colQtrIncr.OptionsColumn.AllowEdit = False
        Me.colQtrIncr.OptionsColumn.AllowFocus = False
        Me.colQtrIncr.Visible = True
        Me.colQtrIncr.VisibleIndex = 3
        Me.colQtrIncr.Width = 84
        '
        'colBblPerIncr
        '
        Me.colBblPerIncr.Caption = "Bbl / Incr"
        Me.colBblPerIncr.ColumnEdit = Me.RepositoryItemTextEdit
        Me.colBblPerIncr.DisplayFormat.FormatString = "0.00000"
        Me.colBblPerIncr.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBblPerIncr.FieldName = "BblPerIncr"
        Me.colBblPerIncr.Name = "colBblPerIncr"
        Me.colBblPerIncr.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colBblPerIncr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colBblPerIncr.Visible = True
        Me.colBblPerIncr.VisibleIndex = 4
        Me.colBblPerIncr.Width = 90
        '
        'lblCommonTanks
        '
        Me.lblCommonTanks.AutoSize = True
        Me.lblCommonTanks.Location = New System.Drawing.Point(27, 25)
        Me.lblCommonTanks.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCommonTanks.Name = "lblCommonTanks"
        Me.lblCommonTanks.Size = New System.Drawing.Size(124, 20)
        Me.lblCommonTanks.TabIndex = 23
        Me.lblCommonTanks.Text = "Common Tanks:"
        '
        'cboCommonTanks
        '
        Me.cboCommonTanks.EnterMoveNextControl = True
        Me.cboCommonTanks.Location = New System.Drawing.Point(165, 19)
        Me.cboCommonTanks.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cboCommonTanks.Name = "cboCommonTanks"
        Me.cboCommonTanks.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.cboCommonTanks.Properties.Appearance.Options.UseBackColor = True
        Me.cboCommonTanks.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCommonTanks.Properties.HotTrackItems = False
        Me.cboCommonTanks.Properties.Items.AddRange(New Object() {"PR", "SI", "<None>"})
        Me.cboCommonTanks.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.cboCommonTanks.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboCommonTanks.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboCommonTanks.Size = New System.Drawing.Size(381, 28)
        Me.cboCommonTanks.TabIndex = 24
        '
        'btnLoadCSV
        '
        Me.btnLoadCSV.Location = New System.Drawing.Point(300, 475)
        Me.btnLoadCSV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnLoadCSV.Name = "btnLoadCSV"
        Me.btnLoadCSV.Size = New System.Drawing.Size(102, 39)
        Me.btnLoadCSV.TabIndex = 3
        Me.btnLoadCSV.Text = "Load CSV"
        Me.ToolTipController1.SetToolTip(Me.btnLoadCSV, "The tank table file to be loaded must be a CSV (comma delimited value)  text file." & _
                "  The first row must be the header row.  Valid header column names are Ft, In, Qtr," & _
                " Bbl and BblPerIncr.")
        Me.ToolTipController1.SetToolTipIconType(Me.btnLoadCSV, DevExpress.Utils.ToolTipIconType.Hand)
        Me.btnLoadCSV.UseVisualStyleBackColor = True
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AutoPopDelay = 120000
        Me.ToolTipController1.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.ToolTipController1.IconSize = DevExpress.Utils.ToolTipIconSize.Small
        Me.ToolTipController1.Rounded = True
        Me.ToolTipController1.ShowBeak = True
        '
        'dfrmTankTable
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(586, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnLoadCSV)
        Me.Controls.Add(Me.cboCommonTanks)
        Me.Controls.Add(Me.lblCommonTanks)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.lblBbl)
        Me.Controls.Add(Me.txtQtr)
        Me.Controls.Add(Me.txtIn)
        Me.Controls.Add(Me.txtFt)
        Me.Controls.Add(Me.btnInsertRow)
        Me.Controls.Add(Me.btnDeleteRow)
        Me.Controls.Add(Me.btnAddRow)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "dfrmTankTable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tank Table"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLorneTo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCommonTanks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnAddRow As System.Windows.Forms.Button
    Friend WithEvents btnDeleteRow As System.Windows.Forms.Button
    Friend WithEvents btnInsertRow As System.Windows.Forms.Button
    Friend WithEvents txtFt As System.Windows.Forms.TextBox
    Friend WithEvents txtIn As System.Windows.Forms.TextBox
    Friend WithEvents txtQtr As System.Windows.Forms.TextBox
    Friend WithEvents lblBbl As System.Windows.Forms.Label
    Friend WithEvents grd As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQtr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQtrIncr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBblPerIncr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DsLorneTo2 As WinPumperPal_DataAccessPkg.dsPumperPal
    Friend WithEvents lblCommonTanks As System.Windows.Forms.Label
    Friend WithEvents cboCommonTanks As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnLoadCSV As System.Windows.Forms.Button
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
End Class
End Namespace
