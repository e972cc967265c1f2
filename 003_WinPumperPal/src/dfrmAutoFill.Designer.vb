<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dfrmAutoFill
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dfrmAutoFill))
        Me.lstLeases = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.dtpAutofillDate = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.chkOnlySI = New System.Windows.Forms.CheckBox()
        Me.chkForceAutofill = New System.Windows.Forms.CheckBox()
        CType(Me.lstLeases, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstLeases
        '
        Me.lstLeases.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstLeases.Location = New System.Drawing.Point(93, 35)
        Me.lstLeases.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.lstLeases.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lstLeases.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.lstLeases.Name = "lstLeases"
        Me.lstLeases.Size = New System.Drawing.Size(342, 472)
        Me.lstLeases.TabIndex = 0
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.Location = New System.Drawing.Point(118, 612)
        Me.btnOk.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(127, 36)
        Me.btnOk.TabIndex = 7
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'ofd
        '
        Me.ofd.FileName = "OpenFileDialog1"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(282, 612)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(127, 36)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'ToolTipController
        '
        Me.ToolTipController.AutoPopDelay = 10000
        Me.ToolTipController.Rounded = True
        '
        'dtpAutofillDate
        '
        Me.dtpAutofillDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpAutofillDate.CustomFormat = "MM/dd/yy"
        Me.dtpAutofillDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAutofillDate.Location = New System.Drawing.Point(261, 525)
        Me.dtpAutofillDate.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtpAutofillDate.Name = "dtpAutofillDate"
        Me.dtpAutofillDate.Size = New System.Drawing.Size(111, 26)
        Me.dtpAutofillDate.TabIndex = 6
        Me.dtpAutofillDate.TabStop = False
        '
        'lblDate
        '
        Me.lblDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(156, 531)
        Me.lblDate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(100, 20)
        Me.lblDate.TabIndex = 7
        Me.lblDate.Text = "Autofill Date:"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkOnlySI
        '
        Me.chkOnlySI.AutoSize = True
        Me.chkOnlySI.Location = New System.Drawing.Point(145, 568)
        Me.chkOnlySI.Name = "chkOnlySI"
        Me.chkOnlySI.Size = New System.Drawing.Size(86, 24)
        Me.chkOnlySI.TabIndex = 7
        Me.chkOnlySI.Text = "Only SI"
        Me.chkOnlySI.UseVisualStyleBackColor = True
        '
        'chkForceAutofill
        '
        Me.chkForceAutofill.AutoSize = True
        Me.chkForceAutofill.Location = New System.Drawing.Point(252, 568)
        Me.chkForceAutofill.Name = "chkForceAutofill"
        Me.chkForceAutofill.Size = New System.Drawing.Size(128, 24)
        Me.chkForceAutofill.TabIndex = 8
        Me.chkForceAutofill.Text = "Force Autofill"
        Me.chkForceAutofill.UseVisualStyleBackColor = True
        '
        'dfrmAutoFill
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(528, 669)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkForceAutofill)
        Me.Controls.Add(Me.chkOnlySI)
        Me.Controls.Add(Me.dtpAutofillDate)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lstLeases)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "dfrmAutoFill"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Autofill Leases"
        Me.ToolTipController.SetToolTip(Me, "This dialog will Autofill the leases that are checked.")
        CType(Me.lstLeases, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstLeases As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents dtpAutofillDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents chkOnlySI As System.Windows.Forms.CheckBox
    Friend WithEvents chkForceAutofill As System.Windows.Forms.CheckBox
End Class
