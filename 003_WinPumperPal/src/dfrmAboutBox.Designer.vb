<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dfrmAboutBox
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.txtMoreInfo = New System.Windows.Forms.RichTextBox()
        Me.btnDetails = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(20, 15)
        Me.lblTitle.Size = New System.Drawing.Size(460, 30)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = ""
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Name = "lblTitle"
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(20, 50)
        Me.lblDescription.Size = New System.Drawing.Size(460, 25)
        Me.lblDescription.TabIndex = 1
        Me.lblDescription.Text = ""
        Me.lblDescription.Name = "lblDescription"
        '
        'lblVersion
        '
        Me.lblVersion.Location = New System.Drawing.Point(20, 80)
        Me.lblVersion.Size = New System.Drawing.Size(460, 25)
        Me.lblVersion.TabIndex = 2
        Me.lblVersion.Text = ""
        Me.lblVersion.Name = "lblVersion"
        '
        'lblCopyright
        '
        Me.lblCopyright.Location = New System.Drawing.Point(20, 110)
        Me.lblCopyright.Size = New System.Drawing.Size(460, 25)
        Me.lblCopyright.TabIndex = 3
        Me.lblCopyright.Text = ""
        Me.lblCopyright.Name = "lblCopyright"
        '
        'txtMoreInfo
        '
        Me.txtMoreInfo.BackColor = System.Drawing.SystemColors.Window
        Me.txtMoreInfo.Location = New System.Drawing.Point(20, 145)
        Me.txtMoreInfo.ReadOnly = True
        Me.txtMoreInfo.Size = New System.Drawing.Size(460, 150)
        Me.txtMoreInfo.TabIndex = 4
        Me.txtMoreInfo.Text = ""
        Me.txtMoreInfo.Name = "txtMoreInfo"
        '
        'btnDetails
        '
        Me.btnDetails.Location = New System.Drawing.Point(238, 310)
        Me.btnDetails.Size = New System.Drawing.Size(112, 39)
        Me.btnDetails.TabIndex = 5
        Me.btnDetails.Text = "&Details"
        Me.btnDetails.UseVisualStyleBackColor = True
        Me.btnDetails.Visible = False
        Me.btnDetails.Name = "btnDetails"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(368, 310)
        Me.btnOK.Size = New System.Drawing.Size(112, 39)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "&Ok"
        Me.btnOK.UseVisualStyleBackColor = True
        Me.btnOK.Name = "btnOK"
        '
        'dfrmAboutBox
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(500, 365)
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnOK
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnDetails)
        Me.Controls.Add(Me.txtMoreInfo)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "dfrmAboutBox"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents txtMoreInfo As System.Windows.Forms.RichTextBox
    Friend WithEvents btnDetails As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
