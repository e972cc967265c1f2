<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.txtNumericEdit = New DevExpress.XtraEditors.TextEdit()
        CType(Me.txtNumericEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNumericEdit
        '
        Me.txtNumericEdit.EnterMoveNextControl = True
        Me.txtNumericEdit.Location = New System.Drawing.Point(103, 124)
        Me.txtNumericEdit.Name = "txtNumericEdit"
        Me.txtNumericEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtNumericEdit.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtNumericEdit.Properties.Appearance.Options.UseBackColor = True
        Me.txtNumericEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumericEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNumericEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.txtNumericEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumericEdit.Properties.EditFormat.FormatString = "n2"
        Me.txtNumericEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtNumericEdit.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtNumericEdit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNumericEdit.Size = New System.Drawing.Size(84, 22)
        Me.txtNumericEdit.TabIndex = 1
        Me.txtNumericEdit.ToolTip = resources.GetString("txtNumericEdit.ToolTip")
        Me.txtNumericEdit.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(290, 270)
        Me.Controls.Add(Me.txtNumericEdit)
        Me.Name = "Form3"
        Me.Text = "Form3"
        CType(Me.txtNumericEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtNumericEdit As DevExpress.XtraEditors.TextEdit
End Class
