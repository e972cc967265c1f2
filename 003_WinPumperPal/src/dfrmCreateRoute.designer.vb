<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dfrmCreateRoute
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.m_txtPumperNumber = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtPumperName = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtCompanyNumber = New DevExpress.XtraEditors.TextEdit()
        Me.m_txtCompanyName = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.m_dxErrorProvider = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.m_txtPumperNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtPumperName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtCompanyNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_txtCompanyName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_dxErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.CausesValidation = False
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(346, 332)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(219, 45)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.CausesValidation = False
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(114, 5)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(100, 35)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(4, 5)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(100, 35)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.m_txtPumperNumber)
        Me.GroupBox1.Controls.Add(Me.m_txtPumperName)
        Me.GroupBox1.Controls.Add(Me.m_txtCompanyNumber)
        Me.GroupBox1.Controls.Add(Me.m_txtCompanyName)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 26)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Size = New System.Drawing.Size(528, 272)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Enter Information to Create a Route"
        '
        'm_txtPumperNumber
        '
        Me.m_txtPumperNumber.EnterMoveNextControl = True
        Me.m_txtPumperNumber.Location = New System.Drawing.Point(210, 206)
        Me.m_txtPumperNumber.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.m_txtPumperNumber.Name = "m_txtPumperNumber"
        Me.m_txtPumperNumber.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.m_txtPumperNumber.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.m_txtPumperNumber.Properties.Mask.EditMask = "n0"
        Me.m_txtPumperNumber.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.m_txtPumperNumber.Properties.ValidateOnEnterKey = True
        Me.m_txtPumperNumber.Size = New System.Drawing.Size(117, 28)
        Me.m_txtPumperNumber.TabIndex = 7
        '
        'm_txtPumperName
        '
        Me.m_txtPumperName.EnterMoveNextControl = True
        Me.m_txtPumperName.Location = New System.Drawing.Point(210, 152)
        Me.m_txtPumperName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.m_txtPumperName.Name = "m_txtPumperName"
        Me.m_txtPumperName.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.m_txtPumperName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.m_txtPumperName.Properties.ValidateOnEnterKey = True
        Me.m_txtPumperName.Size = New System.Drawing.Size(258, 28)
        Me.m_txtPumperName.TabIndex = 5
        '
        'm_txtCompanyNumber
        '
        Me.m_txtCompanyNumber.EnterMoveNextControl = True
        Me.m_txtCompanyNumber.Location = New System.Drawing.Point(210, 99)
        Me.m_txtCompanyNumber.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.m_txtCompanyNumber.Name = "m_txtCompanyNumber"
        Me.m_txtCompanyNumber.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.m_txtCompanyNumber.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.m_txtCompanyNumber.Properties.Mask.EditMask = "n0"
        Me.m_txtCompanyNumber.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.m_txtCompanyNumber.Properties.ValidateOnEnterKey = True
        Me.m_txtCompanyNumber.Size = New System.Drawing.Size(117, 28)
        Me.m_txtCompanyNumber.TabIndex = 3
        '
        'm_txtCompanyName
        '
        Me.m_txtCompanyName.EnterMoveNextControl = True
        Me.m_txtCompanyName.Location = New System.Drawing.Point(210, 45)
        Me.m_txtCompanyName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.m_txtCompanyName.Name = "m_txtCompanyName"
        Me.m_txtCompanyName.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.m_txtCompanyName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.m_txtCompanyName.Properties.Mask.EditMask = "n0"
        Me.m_txtCompanyName.Properties.ValidateOnEnterKey = True
        Me.m_txtCompanyName.Size = New System.Drawing.Size(258, 28)
        Me.m_txtCompanyName.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(72, 211)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Pumper Number:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(86, 158)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Pumper Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(60, 102)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Company Number:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(73, 49)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Company Name:"
        '
        'm_dxErrorProvider
        '
        Me.m_dxErrorProvider.ContainerControl = Me
        '
        'dfrmCreateRoute
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(598, 410)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dfrmCreateRoute"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create Route"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.m_txtPumperNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtPumperName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtCompanyNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_txtCompanyName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_dxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents m_txtCompanyName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtPumperNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtPumperName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_txtCompanyNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents m_dxErrorProvider As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider

End Class
