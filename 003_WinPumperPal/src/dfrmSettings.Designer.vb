<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dfrmSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dfrmSettings))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.grpFTP = New System.Windows.Forms.GroupBox()
        Me.txtDataFolder = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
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
        Me.btnOk = New System.Windows.Forms.Button()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.tbSettings = New DevExpress.XtraTab.XtraTabControl()
        Me.tpFTP = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlFTP = New System.Windows.Forms.Panel()
        Me.tpOther = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlOther = New System.Windows.Forms.Panel()
        Me.chkSuppressOilSalesInfo = New System.Windows.Forms.CheckBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.chkAllowCalcAvgWtrInjRate = New System.Windows.Forms.CheckBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.chkUseOperatorForCompany = New System.Windows.Forms.CheckBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAutoUpdateURL = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.chkShowBHPforSubPump = New System.Windows.Forms.CheckBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.iEndDateOffset2 = New System.Windows.Forms.NumericUpDown()
        Me.grpFTP.SuspendLayout()
        CType(Me.txtDataFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSupportFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHostName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSettings.SuspendLayout()
        Me.tpFTP.SuspendLayout()
        Me.pnlFTP.SuspendLayout()
        Me.tpOther.SuspendLayout()
        Me.pnlOther.SuspendLayout()
        CType(Me.txtAutoUpdateURL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iEndDateOffset2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(378, 653)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(112, 39)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'grpFTP
        '
        Me.grpFTP.Controls.Add(Me.txtDataFolder)
        Me.grpFTP.Controls.Add(Me.LabelControl1)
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
        Me.grpFTP.Location = New System.Drawing.Point(58, 39)
        Me.grpFTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grpFTP.Name = "grpFTP"
        Me.grpFTP.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grpFTP.Size = New System.Drawing.Size(510, 412)
        Me.grpFTP.TabIndex = 1
        Me.grpFTP.TabStop = False
        Me.grpFTP.Text = "FTP"
        '
        'txtDataFolder
        '
        Me.txtDataFolder.EnterMoveNextControl = True
        Me.txtDataFolder.Location = New System.Drawing.Point(165, 126)
        Me.txtDataFolder.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDataFolder.Name = "txtDataFolder"
        Me.txtDataFolder.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtDataFolder.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDataFolder.Size = New System.Drawing.Size(294, 28)
        Me.txtDataFolder.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(58, 132)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(87, 19)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "Data Folder:"
        '
        'chkSecure
        '
        Me.chkSecure.AutoSize = True
        Me.chkSecure.Location = New System.Drawing.Point(165, 348)
        Me.chkSecure.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkSecure.Name = "chkSecure"
        Me.chkSecure.Size = New System.Drawing.Size(22, 21)
        Me.chkSecure.TabIndex = 7
        Me.chkSecure.UseVisualStyleBackColor = True
        '
        'chkPassive
        '
        Me.chkPassive.AutoSize = True
        Me.chkPassive.Location = New System.Drawing.Point(165, 306)
        Me.chkPassive.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkPassive.Name = "chkPassive"
        Me.chkPassive.Size = New System.Drawing.Size(22, 21)
        Me.chkPassive.TabIndex = 6
        Me.chkPassive.UseVisualStyleBackColor = True
        '
        'txtPort
        '
        Me.txtPort.EnterMoveNextControl = True
        Me.txtPort.Location = New System.Drawing.Point(165, 254)
        Me.txtPort.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPort.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPort.Properties.DisplayFormat.FormatString = "n0"
        Me.txtPort.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPort.Properties.EditFormat.FormatString = "n0"
        Me.txtPort.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPort.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtPort.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPort.Size = New System.Drawing.Size(80, 28)
        Me.txtPort.TabIndex = 5
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(88, 348)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(53, 19)
        Me.LabelControl10.TabIndex = 12
        Me.LabelControl10.Text = "Secure:"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(86, 306)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(57, 19)
        Me.LabelControl9.TabIndex = 10
        Me.LabelControl9.Text = "Passive:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(107, 259)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(35, 19)
        Me.LabelControl8.TabIndex = 8
        Me.LabelControl8.Text = "Port:"
        '
        'txtPassword
        '
        Me.txtPassword.EnterMoveNextControl = True
        Me.txtPassword.Location = New System.Drawing.Point(165, 211)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtPassword.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(294, 28)
        Me.txtPassword.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(71, 215)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(73, 19)
        Me.LabelControl6.TabIndex = 6
        Me.LabelControl6.Text = "Password:"
        '
        'txtUserName
        '
        Me.txtUserName.EnterMoveNextControl = True
        Me.txtUserName.Location = New System.Drawing.Point(165, 169)
        Me.txtUserName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtUserName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUserName.Size = New System.Drawing.Size(294, 28)
        Me.txtUserName.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(62, 174)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(84, 19)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "User Name:"
        '
        'txtSupportFolder
        '
        Me.txtSupportFolder.EnterMoveNextControl = True
        Me.txtSupportFolder.Location = New System.Drawing.Point(165, 82)
        Me.txtSupportFolder.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSupportFolder.Name = "txtSupportFolder"
        Me.txtSupportFolder.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtSupportFolder.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSupportFolder.Size = New System.Drawing.Size(294, 28)
        Me.txtSupportFolder.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(37, 89)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(111, 19)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "Support Folder:"
        '
        'txtHostName
        '
        Me.txtHostName.EnterMoveNextControl = True
        Me.txtHostName.Location = New System.Drawing.Point(165, 41)
        Me.txtHostName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHostName.Name = "txtHostName"
        Me.txtHostName.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtHostName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtHostName.Size = New System.Drawing.Size(294, 28)
        Me.txtHostName.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(63, 46)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(84, 19)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Host Name:"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(220, 653)
        Me.btnOk.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(112, 39)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "&Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'tbSettings
        '
        Me.tbSettings.Location = New System.Drawing.Point(36, 24)
        Me.tbSettings.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbSettings.Name = "tbSettings"
        Me.tbSettings.SelectedTabPage = Me.tpFTP
        Me.tbSettings.Size = New System.Drawing.Size(638, 588)
        Me.tbSettings.TabIndex = 3
        Me.tbSettings.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpFTP, Me.tpOther})
        '
        'tpFTP
        '
        Me.tpFTP.Controls.Add(Me.pnlFTP)
        Me.tpFTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tpFTP.Name = "tpFTP"
        Me.tpFTP.Size = New System.Drawing.Size(631, 554)
        Me.tpFTP.Text = "&FTP"
        '
        'pnlFTP
        '
        Me.pnlFTP.BackColor = System.Drawing.SystemColors.Control
        Me.pnlFTP.Controls.Add(Me.grpFTP)
        Me.pnlFTP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFTP.Location = New System.Drawing.Point(0, 0)
        Me.pnlFTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlFTP.Name = "pnlFTP"
        Me.pnlFTP.Size = New System.Drawing.Size(631, 554)
        Me.pnlFTP.TabIndex = 0
        '
        'tpOther
        '
        Me.tpOther.Controls.Add(Me.pnlOther)
        Me.tpOther.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tpOther.Name = "tpOther"
        Me.tpOther.Size = New System.Drawing.Size(631, 554)
        Me.tpOther.Text = "&Other"
        '
        'pnlOther
        '
        Me.pnlOther.BackColor = System.Drawing.SystemColors.Control
        Me.pnlOther.Controls.Add(Me.iEndDateOffset2)
        Me.pnlOther.Controls.Add(Me.LabelControl14)
        Me.pnlOther.Controls.Add(Me.chkSuppressOilSalesInfo)
        Me.pnlOther.Controls.Add(Me.LabelControl13)
        Me.pnlOther.Controls.Add(Me.chkAllowCalcAvgWtrInjRate)
        Me.pnlOther.Controls.Add(Me.LabelControl12)
        Me.pnlOther.Controls.Add(Me.chkUseOperatorForCompany)
        Me.pnlOther.Controls.Add(Me.LabelControl11)
        Me.pnlOther.Controls.Add(Me.txtAutoUpdateURL)
        Me.pnlOther.Controls.Add(Me.LabelControl7)
        Me.pnlOther.Controls.Add(Me.chkShowBHPforSubPump)
        Me.pnlOther.Controls.Add(Me.LabelControl2)
        Me.pnlOther.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOther.Location = New System.Drawing.Point(0, 0)
        Me.pnlOther.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlOther.Name = "pnlOther"
        Me.pnlOther.Size = New System.Drawing.Size(631, 554)
        Me.pnlOther.TabIndex = 0
        '
        'chkSuppressOilSalesInfo
        '
        Me.chkSuppressOilSalesInfo.AutoSize = True
        Me.chkSuppressOilSalesInfo.Location = New System.Drawing.Point(235, 251)
        Me.chkSuppressOilSalesInfo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkSuppressOilSalesInfo.Name = "chkSuppressOilSalesInfo"
        Me.chkSuppressOilSalesInfo.Size = New System.Drawing.Size(22, 21)
        Me.chkSuppressOilSalesInfo.TabIndex = 17
        Me.chkSuppressOilSalesInfo.UseVisualStyleBackColor = True
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(15, 251)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(207, 20)
        Me.LabelControl13.TabIndex = 20
        Me.LabelControl13.Text = "Suppress Oil Sales Info:"
        '
        'chkAllowCalcAvgWtrInjRate
        '
        Me.chkAllowCalcAvgWtrInjRate.AutoSize = True
        Me.chkAllowCalcAvgWtrInjRate.Location = New System.Drawing.Point(235, 204)
        Me.chkAllowCalcAvgWtrInjRate.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkAllowCalcAvgWtrInjRate.Name = "chkAllowCalcAvgWtrInjRate"
        Me.chkAllowCalcAvgWtrInjRate.Size = New System.Drawing.Size(22, 21)
        Me.chkAllowCalcAvgWtrInjRate.TabIndex = 16
        Me.chkAllowCalcAvgWtrInjRate.UseVisualStyleBackColor = True
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(15, 204)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(207, 20)
        Me.LabelControl12.TabIndex = 18
        Me.LabelControl12.Text = "Allow Calc Avg Inj Rate:"
        '
        'chkUseOperatorForCompany
        '
        Me.chkUseOperatorForCompany.AutoSize = True
        Me.chkUseOperatorForCompany.Location = New System.Drawing.Point(235, 159)
        Me.chkUseOperatorForCompany.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkUseOperatorForCompany.Name = "chkUseOperatorForCompany"
        Me.chkUseOperatorForCompany.Size = New System.Drawing.Size(22, 21)
        Me.chkUseOperatorForCompany.TabIndex = 15
        Me.chkUseOperatorForCompany.UseVisualStyleBackColor = True
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(15, 159)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(207, 20)
        Me.LabelControl11.TabIndex = 16
        Me.LabelControl11.Text = "Use Operator for Company:"
        '
        'txtAutoUpdateURL
        '
        Me.txtAutoUpdateURL.EnterMoveNextControl = True
        Me.txtAutoUpdateURL.Location = New System.Drawing.Point(235, 100)
        Me.txtAutoUpdateURL.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtAutoUpdateURL.Name = "txtAutoUpdateURL"
        Me.txtAutoUpdateURL.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Style3D
        Me.txtAutoUpdateURL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAutoUpdateURL.Size = New System.Drawing.Size(356, 28)
        Me.txtAutoUpdateURL.TabIndex = 14
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(38, 106)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(183, 20)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "Auto Update URL:"
        '
        'chkShowBHPforSubPump
        '
        Me.chkShowBHPforSubPump.AutoSize = True
        Me.chkShowBHPforSubPump.Location = New System.Drawing.Point(235, 52)
        Me.chkShowBHPforSubPump.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkShowBHPforSubPump.Name = "chkShowBHPforSubPump"
        Me.chkShowBHPforSubPump.Size = New System.Drawing.Size(22, 21)
        Me.chkShowBHPforSubPump.TabIndex = 11
        Me.chkShowBHPforSubPump.UseVisualStyleBackColor = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(43, 51)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(187, 20)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "Show BHP for Sub Pump:"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Location = New System.Drawing.Point(14, 298)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(207, 20)
        Me.LabelControl14.TabIndex = 22
        Me.LabelControl14.Text = "End Date Offset:"
        '
        'iEndDateOffset2
        '
        Me.iEndDateOffset2.Location = New System.Drawing.Point(235, 296)
        Me.iEndDateOffset2.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.iEndDateOffset2.Name = "iEndDateOffset2"
        Me.iEndDateOffset2.Size = New System.Drawing.Size(75, 26)
        Me.iEndDateOffset2.TabIndex = 23
        Me.iEndDateOffset2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.iEndDateOffset2.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'dfrmSettings
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(711, 743)
        Me.ControlBox = False
        Me.Controls.Add(Me.tbSettings)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "dfrmSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.grpFTP.ResumeLayout(False)
        Me.grpFTP.PerformLayout()
        CType(Me.txtDataFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSupportFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHostName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSettings.ResumeLayout(False)
        Me.tpFTP.ResumeLayout(False)
        Me.pnlFTP.ResumeLayout(False)
        Me.tpOther.ResumeLayout(False)
        Me.pnlOther.ResumeLayout(False)
        Me.pnlOther.PerformLayout()
        CType(Me.txtAutoUpdateURL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iEndDateOffset2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents tbSettings As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tpFTP As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pnlFTP As System.Windows.Forms.Panel
    Friend WithEvents tpOther As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pnlOther As System.Windows.Forms.Panel
    Friend WithEvents txtDataFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkShowBHPforSubPump As System.Windows.Forms.CheckBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAutoUpdateURL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkUseOperatorForCompany As System.Windows.Forms.CheckBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkAllowCalcAvgWtrInjRate As System.Windows.Forms.CheckBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkSuppressOilSalesInfo As System.Windows.Forms.CheckBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents iEndDateOffset2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
End Class
