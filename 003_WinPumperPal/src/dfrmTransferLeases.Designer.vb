<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dfrmTransferLeases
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dfrmTransferLeases))
        Me.lstLeases = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.btnTransferTo = New System.Windows.Forms.Button()
        Me.txtTransferTo = New System.Windows.Forms.TextBox()
        Me.lblTransferTo = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.lstLeases, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstLeases
        '
        Me.lstLeases.Location = New System.Drawing.Point(220, 36)
        Me.lstLeases.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.lstLeases.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lstLeases.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.lstLeases.Name = "lstLeases"
        Me.lstLeases.Size = New System.Drawing.Size(395, 433)
        Me.lstLeases.TabIndex = 0
        '
        'btnTransferTo
        '
        Me.btnTransferTo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransferTo.Location = New System.Drawing.Point(709, 505)
        Me.btnTransferTo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTransferTo.Name = "btnTransferTo"
        Me.btnTransferTo.Size = New System.Drawing.Size(36, 32)
        Me.btnTransferTo.TabIndex = 2
        Me.btnTransferTo.Text = "..."
        Me.btnTransferTo.UseVisualStyleBackColor = True
        '
        'txtTransferTo
        '
        Me.txtTransferTo.Location = New System.Drawing.Point(141, 506)
        Me.txtTransferTo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTransferTo.Name = "txtTransferTo"
        Me.txtTransferTo.Size = New System.Drawing.Size(570, 26)
        Me.txtTransferTo.TabIndex = 3
        '
        'lblTransferTo
        '
        Me.lblTransferTo.AutoSize = True
        Me.lblTransferTo.Location = New System.Drawing.Point(33, 511)
        Me.lblTransferTo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTransferTo.Name = "lblTransferTo"
        Me.lblTransferTo.Size = New System.Drawing.Size(94, 20)
        Me.lblTransferTo.TabIndex = 1
        Me.lblTransferTo.Text = "Transfer to :"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(268, 575)
        Me.btnOk.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(127, 39)
        Me.btnOk.TabIndex = 4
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
        Me.btnCancel.Location = New System.Drawing.Point(432, 575)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(127, 39)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'ToolTipController
        '
        Me.ToolTipController.AutoPopDelay = 10000
        Me.ToolTipController.Rounded = True
        '
        'dfrmTransferLeases
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(844, 668)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnTransferTo)
        Me.Controls.Add(Me.txtTransferTo)
        Me.Controls.Add(Me.lblTransferTo)
        Me.Controls.Add(Me.lstLeases)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "dfrmTransferLeases"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Transfer Leases"
        Me.ToolTipController.SetToolTip(Me, "This dialog will Transfer the leases that are checked from the current route to th" & _
                "e route selected in the 'Transfer to' textbox")
        CType(Me.lstLeases, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstLeases As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents btnTransferTo As System.Windows.Forms.Button
    Friend WithEvents txtTransferTo As System.Windows.Forms.TextBox
    Friend WithEvents lblTransferTo As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTipController As DevExpress.Utils.ToolTipController
End Class
