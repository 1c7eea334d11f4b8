<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMapDivider
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblDividerType As System.Windows.Forms.Label
    Friend WithEvents cmbDividerType As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblDividerType = New System.Windows.Forms.Label()
        Me.cmbDividerType = New System.Windows.Forms.ComboBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblDividerType
        '
        Me.lblDividerType.AutoSize = True
        Me.lblDividerType.Location = New System.Drawing.Point(12, 15)
        Me.lblDividerType.Name = "lblDividerType"
        Me.lblDividerType.Text = "Divider Type"
        '
        'cmbDividerType
        '
        Me.cmbDividerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDividerType.Items.AddRange(New Object() {"Lane Divider", "Curb", "Double White", "Double Yellow", "Single White", "Single Yellow", "Pedestrian", "Rail", "Left Jog"})
        Me.cmbDividerType.Location = New System.Drawing.Point(90, 12)
        Me.cmbDividerType.Name = "cmbDividerType"
        Me.cmbDividerType.Size = New System.Drawing.Size(190, 21)
        Me.cmbDividerType.SelectedIndex = 0
        Me.cmbDividerType.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(124, 50)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(205, 50)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'FrmMapDivider
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(294, 87)
        Me.Controls.Add(Me.lblDividerType)
        Me.Controls.Add(Me.cmbDividerType)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMapDivider"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New Map Divider"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
