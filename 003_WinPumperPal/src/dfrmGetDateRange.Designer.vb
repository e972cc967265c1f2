<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dfrmGetDateRange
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
        Me.lblPrompt = New System.Windows.Forms.Label()
        Me.lblBegDate = New System.Windows.Forms.Label()
        Me.dtpBegDate = New System.Windows.Forms.DateTimePicker()
        Me.lblEndDate = New System.Windows.Forms.Label()
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblPrompt
        '
        Me.lblPrompt.Location = New System.Drawing.Point(20, 20)
        Me.lblPrompt.Size = New System.Drawing.Size(330, 25)
        Me.lblPrompt.TabIndex = 0
        Me.lblPrompt.Text = ""
        Me.lblPrompt.Name = "lblPrompt"
        '
        'lblBegDate
        '
        Me.lblBegDate.Location = New System.Drawing.Point(20, 60)
        Me.lblBegDate.Size = New System.Drawing.Size(110, 25)
        Me.lblBegDate.TabIndex = 1
        Me.lblBegDate.Text = "Begin Date:"
        Me.lblBegDate.Name = "lblBegDate"
        '
        'dtpBegDate
        '
        Me.dtpBegDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpBegDate.Location = New System.Drawing.Point(140, 55)
        Me.dtpBegDate.Size = New System.Drawing.Size(150, 26)
        Me.dtpBegDate.TabIndex = 2
        Me.dtpBegDate.Name = "dtpBegDate"
        '
        'lblEndDate
        '
        Me.lblEndDate.Location = New System.Drawing.Point(20, 100)
        Me.lblEndDate.Size = New System.Drawing.Size(110, 25)
        Me.lblEndDate.TabIndex = 3
        Me.lblEndDate.Text = "End Date:"
        Me.lblEndDate.Name = "lblEndDate"
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpEndDate.Location = New System.Drawing.Point(140, 95)
        Me.dtpEndDate.Size = New System.Drawing.Size(150, 26)
        Me.dtpEndDate.TabIndex = 4
        Me.dtpEndDate.Name = "dtpEndDate"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(60, 150)
        Me.btnOK.Size = New System.Drawing.Size(112, 39)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "&Ok"
        Me.btnOK.UseVisualStyleBackColor = True
        Me.btnOK.Name = "btnOK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(190, 150)
        Me.btnCancel.Size = New System.Drawing.Size(112, 39)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Name = "btnCancel"
        '
        'dfrmGetDateRange
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(370, 210)
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Date Range"
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.dtpEndDate)
        Me.Controls.Add(Me.lblEndDate)
        Me.Controls.Add(Me.dtpBegDate)
        Me.Controls.Add(Me.lblBegDate)
        Me.Controls.Add(Me.lblPrompt)
        Me.Name = "dfrmGetDateRange"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPrompt As System.Windows.Forms.Label
    Friend WithEvents lblBegDate As System.Windows.Forms.Label
    Friend WithEvents dtpBegDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblEndDate As System.Windows.Forms.Label
    Friend WithEvents dtpEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
