<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dfrmRouteOptions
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
        Me.btnOK = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbRetrieve = New System.Windows.Forms.RadioButton()
        Me.rbChangeRoute = New System.Windows.Forms.RadioButton()
        Me.rbCreateRoute = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(152, 218)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(100, 39)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "&OK"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbRetrieve)
        Me.GroupBox1.Controls.Add(Me.rbChangeRoute)
        Me.GroupBox1.Controls.Add(Me.rbCreateRoute)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 31)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Size = New System.Drawing.Size(467, 149)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Route Options"
        '
        'rbRetrieve
        '
        Me.rbRetrieve.AutoSize = True
        Me.rbRetrieve.Checked = True
        Me.rbRetrieve.Location = New System.Drawing.Point(54, 89)
        Me.rbRetrieve.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbRetrieve.Name = "rbRetrieve"
        Me.rbRetrieve.Size = New System.Drawing.Size(93, 24)
        Me.rbRetrieve.TabIndex = 3
        Me.rbRetrieve.TabStop = True
        Me.rbRetrieve.Text = "Retrieve"
        Me.rbRetrieve.UseVisualStyleBackColor = True
        '
        'rbChangeRoute
        '
        Me.rbChangeRoute.AutoSize = True
        Me.rbChangeRoute.Location = New System.Drawing.Point(294, 89)
        Me.rbChangeRoute.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbChangeRoute.Name = "rbChangeRoute"
        Me.rbChangeRoute.Size = New System.Drawing.Size(90, 24)
        Me.rbChangeRoute.TabIndex = 2
        Me.rbChangeRoute.Text = "Change"
        Me.rbChangeRoute.UseVisualStyleBackColor = True
        '
        'rbCreateRoute
        '
        Me.rbCreateRoute.AutoSize = True
        Me.rbCreateRoute.Location = New System.Drawing.Point(179, 89)
        Me.rbCreateRoute.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbCreateRoute.Name = "rbCreateRoute"
        Me.rbCreateRoute.Size = New System.Drawing.Size(82, 24)
        Me.rbCreateRoute.TabIndex = 1
        Me.rbCreateRoute.Text = "Create"
        Me.rbCreateRoute.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 45)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(358, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select option to create, change or retrieve a route"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(284, 218)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 39)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "&Cancel"
        '
        'dfrmRouteOptions
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(536, 335)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dfrmRouteOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Route Options"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbChangeRoute As System.Windows.Forms.RadioButton
    Friend WithEvents rbCreateRoute As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbRetrieve As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
