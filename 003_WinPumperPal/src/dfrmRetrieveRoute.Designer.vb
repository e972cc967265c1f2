<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dfrmRetrieveRoute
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dfrmRetrieveRoute))
        Me.grpRoute = New System.Windows.Forms.GroupBox()
        Me.cboSelectRouteFromList = New System.Windows.Forms.CheckBox()
        Me.cboCompanyName = New System.Windows.Forms.ComboBox()
        Me.txtPumperNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnRetrieveRoute = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.grpFTP = New System.Windows.Forms.GroupBox()
        Me.txtDataFolder = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.chkSecure = New System.Windows.Forms.CheckBox()
        Me.chkPassive = New System.Windows.Forms.CheckBox()
        Me.txtPort = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUserName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSupportFolder = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHostName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnChangeFTP = New System.Windows.Forms.Button()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grpRoute.SuspendLayout()
        CType(Me.txtPumperNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFTP.SuspendLayout()
        CType(Me.txtDataFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSupportFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHostName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpRoute
        '
        Me.grpRoute.Controls.Add(Me.cboSelectRouteFromList)
        Me.grpRoute.Controls.Add(Me.cboCompanyName)
        Me.grpRoute.Controls.Add(Me.txtPumperNo)
        Me.grpRoute.Controls.Add(Me.LabelControl2)
        Me.grpRoute.Controls.Add(Me.LabelControl1)
        Me.grpRoute.Location = New System.Drawing.Point(23, 12)
        Me.grpRoute.Name = "grpRoute"
        Me.grpRoute.Size = New System.Drawing.Size(386, 129)
        Me.grpRoute.TabIndex = 0
        Me.grpRoute.TabStop = False
        Me.grpRoute.Text = "Route"
        '
        'cboSelectRouteFromList
        '
        Me.cboSelectRouteFromList.AutoSize = True
        Me.cboSelectRouteFromList.Location = New System.Drawing.Point(201, 100)
        Me.cboSelectRouteFromList.Name = "cboSelectRouteFromList"
        Me.cboSelectRouteFromList.Size = New System.Drawing.Size(180, 24)
        Me.cboSelectRouteFromList.TabIndex = 2
        Me.cboSelectRouteFromList.Text = "Select route from list"
        Me.ToolTipController1.SetToolTip(Me.cboSelectRouteFromList, resources.GetString("cboSelectRouteFromList.ToolTip"))
        Me.cboSelectRouteFromList.UseVisualStyleBackColor = True
        '
        'cboCompanyName
        '
        Me.cboCompanyName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboCompanyName.FormattingEnabled = True
        Me.cboCompanyName.Location = New System.Drawing.Point(135, 38)
        Me.cboCompanyName.Name = "cboCompanyName"
        Me.cboCompanyName.Size = New System.Drawing.Size(234, 28)
        Me.cboCompanyName.Sorted = True
        Me.cboCompanyName.TabIndex = 0
        '
        'txtPumperNo
        '
        Me.txtPumperNo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtPumperNo.EnterMoveNextControl = True
        Me.txtPumperNo.Location = New System.Drawing.Point(135, 70)
        Me.txtPumperNo.Name = "txtPumperNo"
        Me.txtPumperNo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPumperNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPumperNo.Properties.DisplayFormat.FormatString = "d0"
        Me.txtPumperNo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPumperNo.Properties.EditFormat.FormatString = "d0"
        Me.txtPumperNo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPumperNo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtPumperNo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPumperNo.Size = New System.Drawing.Size(62, 28)
        Me.txtPumperNo.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(7, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(119, 19)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Pumper No:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(7, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(119, 19)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Company Name:"
        '
        'btnRetrieveRoute
        '
        Me.btnRetrieveRoute.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRetrieveRoute.Location = New System.Drawing.Point(50, 430)
        Me.btnRetrieveRoute.Name = "btnRetrieveRoute"
        Me.btnRetrieveRoute.Size = New System.Drawing.Size(121, 25)
        Me.btnRetrieveRoute.TabIndex = 0
        Me.btnRetrieveRoute.Text = "&Retrieve Route"
        Me.btnRetrieveRoute.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(286, 430)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(92, 25)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'grpFTP
        '
        Me.grpFTP.Controls.Add(Me.txtDataFolder)
        Me.grpFTP.Controls.Add(Me.LabelControl11)
        Me.grpFTP.Controls.Add(Me.chkSecure)
        Me.grpFTP.Controls.Add(Me.chkPassive)
        Me.grpFTP.Controls.Add(Me.txtPort)
        Me.grpFTP.Controls.Add(Me.LabelControl10)
        Me.grpFTP.Controls.Add(Me.LabelControl9)
        Me.grpFTP.Controls.Add(Me.LabelControl8)
        Me.grpFTP.Controls.Add(Me.txtPassword)
        Me.grpFTP.Controls.Add(Me.LabelControl6)
        Me.grpFTP.Controls.Add(Me.txtUserName)
        Me.grpFTP.Controls.Add(Me.LabelControl5)
        Me.grpFTP.Controls.Add(Me.txtSupportFolder)
        Me.grpFTP.Controls.Add(Me.LabelControl4)
        Me.grpFTP.Controls.Add(Me.txtHostName)
        Me.grpFTP.Controls.Add(Me.LabelControl3)
        Me.grpFTP.Enabled = False
        Me.grpFTP.Location = New System.Drawing.Point(24, 153)
        Me.grpFTP.Name = "grpFTP"
        Me.grpFTP.Size = New System.Drawing.Size(385, 251)
        Me.grpFTP.TabIndex = 1
        Me.grpFTP.TabStop = False
        Me.grpFTP.Text = "FTP"
        '
        'txtDataFolder
        '
        Me.txtDataFolder.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtDataFolder.EnterMoveNextControl = True
        Me.txtDataFolder.Location = New System.Drawing.Point(142, 81)
        Me.txtDataFolder.Name = "txtDataFolder"
        Me.txtDataFolder.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtDataFolder.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDataFolder.Size = New System.Drawing.Size(204, 28)
        Me.txtDataFolder.TabIndex = 2
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(7, 85)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(124, 19)
        Me.LabelControl11.TabIndex = 14
        Me.LabelControl11.Text = "Data Folder:"
        '
        'chkSecure
        '
        Me.chkSecure.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkSecure.AutoSize = True
        Me.chkSecure.Location = New System.Drawing.Point(143, 224)
        Me.chkSecure.Name = "chkSecure"
        Me.chkSecure.Size = New System.Drawing.Size(22, 21)
        Me.chkSecure.TabIndex = 7
        Me.chkSecure.UseVisualStyleBackColor = True
        '
        'chkPassive
        '
        Me.chkPassive.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkPassive.AutoSize = True
        Me.chkPassive.Location = New System.Drawing.Point(142, 197)
        Me.chkPassive.Name = "chkPassive"
        Me.chkPassive.Size = New System.Drawing.Size(22, 21)
        Me.chkPassive.TabIndex = 6
        Me.chkPassive.UseVisualStyleBackColor = True
        '
        'txtPort
        '
        Me.txtPort.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtPort.EnterMoveNextControl = True
        Me.txtPort.Location = New System.Drawing.Point(142, 163)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPort.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPort.Properties.DisplayFormat.FormatString = "n0"
        Me.txtPort.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPort.Properties.EditFormat.FormatString = "n0"
        Me.txtPort.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPort.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtPort.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPort.Size = New System.Drawing.Size(53, 28)
        Me.txtPort.TabIndex = 5
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(7, 224)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(124, 19)
        Me.LabelControl10.TabIndex = 12
        Me.LabelControl10.Text = "Secure:"
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(7, 197)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(124, 19)
        Me.LabelControl9.TabIndex = 10
        Me.LabelControl9.Text = "Passive:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(7, 166)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(124, 19)
        Me.LabelControl8.TabIndex = 8
        Me.LabelControl8.Text = "Port:"
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtPassword.EnterMoveNextControl = True
        Me.txtPassword.Location = New System.Drawing.Point(142, 135)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtPassword.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(204, 28)
        Me.txtPassword.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(7, 138)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(124, 19)
        Me.LabelControl6.TabIndex = 6
        Me.LabelControl6.Text = "Password:"
        '
        'txtUserName
        '
        Me.txtUserName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtUserName.EnterMoveNextControl = True
        Me.txtUserName.Location = New System.Drawing.Point(142, 108)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtUserName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUserName.Size = New System.Drawing.Size(204, 28)
        Me.txtUserName.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(7, 111)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(124, 19)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "User Name:"
        '
        'txtSupportFolder
        '
        Me.txtSupportFolder.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSupportFolder.EnterMoveNextControl = True
        Me.txtSupportFolder.Location = New System.Drawing.Point(142, 54)
        Me.txtSupportFolder.Name = "txtSupportFolder"
        Me.txtSupportFolder.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtSupportFolder.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSupportFolder.Size = New System.Drawing.Size(204, 28)
        Me.txtSupportFolder.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(7, 58)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(124, 19)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "Support Folder:"
        '
        'txtHostName
        '
        Me.txtHostName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtHostName.EnterMoveNextControl = True
        Me.txtHostName.Location = New System.Drawing.Point(142, 27)
        Me.txtHostName.Name = "txtHostName"
        Me.txtHostName.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtHostName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtHostName.Size = New System.Drawing.Size(204, 28)
        Me.txtHostName.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(7, 30)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(124, 19)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Host Name:"
        '
        'btnChangeFTP
        '
        Me.btnChangeFTP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnChangeFTP.Location = New System.Drawing.Point(183, 430)
        Me.btnChangeFTP.Name = "btnChangeFTP"
        Me.btnChangeFTP.Size = New System.Drawing.Size(92, 25)
        Me.btnChangeFTP.TabIndex = 1
        Me.btnChangeFTP.Text = "Change &FTP"
        Me.btnChangeFTP.UseVisualStyleBackColor = True
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'dfrmRetrieveRoute
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(437, 494)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnChangeFTP)
        Me.Controls.Add(Me.grpFTP)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnRetrieveRoute)
        Me.Controls.Add(Me.grpRoute)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "dfrmRetrieveRoute"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Retrieve Route"
        Me.grpRoute.ResumeLayout(False)
        Me.grpRoute.PerformLayout()
        CType(Me.txtPumperNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFTP.ResumeLayout(False)
        Me.grpFTP.PerformLayout()
        CType(Me.txtDataFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSupportFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHostName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpRoute As System.Windows.Forms.GroupBox
    Friend WithEvents txtPumperNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRetrieveRoute As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents grpFTP As System.Windows.Forms.GroupBox
    Friend WithEvents chkSecure As System.Windows.Forms.CheckBox
    Friend WithEvents chkPassive As System.Windows.Forms.CheckBox
    Friend WithEvents txtPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUserName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSupportFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHostName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnChangeFTP As System.Windows.Forms.Button
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents txtDataFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCompanyName As System.Windows.Forms.ComboBox
    Friend WithEvents cboSelectRouteFromList As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
End Class
