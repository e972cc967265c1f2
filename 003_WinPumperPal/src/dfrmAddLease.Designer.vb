<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dfrmAddLease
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
        Me.lblPropertyNumber = New System.Windows.Forms.Label()
        Me.txtPropertyNumber = New System.Windows.Forms.TextBox()
        Me.lblLeaseName = New System.Windows.Forms.Label()
        Me.txtLeaseName = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblPropertyNumber
        '
        Me.lblPropertyNumber.Location = New System.Drawing.Point(20, 23)
        Me.lblPropertyNumber.Size = New System.Drawing.Size(140, 25)
        Me.lblPropertyNumber.TabIndex = 0
        Me.lblPropertyNumber.Text = "Property Number:"
        Me.lblPropertyNumber.Name = "lblPropertyNumber"
        '
        'txtPropertyNumber
        '
        Me.txtPropertyNumber.Location = New System.Drawing.Point(170, 20)
        Me.txtPropertyNumber.Size = New System.Drawing.Size(150, 26)
        Me.txtPropertyNumber.TabIndex = 1
        Me.txtPropertyNumber.MaxLength = 15
        Me.txtPropertyNumber.Name = "txtPropertyNumber"
        '
        'lblLeaseName
        '
        Me.lblLeaseName.Location = New System.Drawing.Point(20, 63)
        Me.lblLeaseName.Size = New System.Drawing.Size(140, 25)
        Me.lblLeaseName.TabIndex = 2
        Me.lblLeaseName.Text = "Lease Name:"
        Me.lblLeaseName.Name = "lblLeaseName"
        '
        'txtLeaseName
        '
        Me.txtLeaseName.Location = New System.Drawing.Point(170, 60)
        Me.txtLeaseName.Size = New System.Drawing.Size(250, 26)
        Me.txtLeaseName.TabIndex = 3
        Me.txtLeaseName.MaxLength = 40
        Me.txtLeaseName.Name = "txtLeaseName"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(100, 115)
        Me.btnOK.Size = New System.Drawing.Size(112, 39)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "&Ok"
        Me.btnOK.UseVisualStyleBackColor = True
        Me.btnOK.Name = "btnOK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(230, 115)
        Me.btnCancel.Size = New System.Drawing.Size(112, 39)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Name = "btnCancel"
        '
        'dfrmAddLease
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(440, 175)
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Lease"
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtLeaseName)
        Me.Controls.Add(Me.lblLeaseName)
        Me.Controls.Add(Me.txtPropertyNumber)
        Me.Controls.Add(Me.lblPropertyNumber)
        Me.Name = "dfrmAddLease"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPropertyNumber As System.Windows.Forms.Label
    Friend WithEvents txtPropertyNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblLeaseName As System.Windows.Forms.Label
    Friend WithEvents txtLeaseName As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
