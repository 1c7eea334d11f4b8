<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMmuClearance
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpClearance As System.Windows.Forms.GroupBox
    Friend WithEvents grpClearanceGG As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSet As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpClearance = New System.Windows.Forms.GroupBox()
        Me.grpClearanceGG = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'grpClearance
        '
        Me.grpClearance.Location = New System.Drawing.Point(12, 12)
        Me.grpClearance.Name = "grpClearance"
        Me.grpClearance.Size = New System.Drawing.Size(790, 48)
        Me.grpClearance.TabIndex = 0
        Me.grpClearance.TabStop = False
        Me.grpClearance.Text = "Clearance Enabled When Checked"
        '
        'grpClearanceGG
        '
        Me.grpClearanceGG.Location = New System.Drawing.Point(12, 66)
        Me.grpClearanceGG.Name = "grpClearanceGG"
        Me.grpClearanceGG.Size = New System.Drawing.Size(790, 48)
        Me.grpClearanceGG.TabIndex = 1
        Me.grpClearanceGG.TabStop = False
        Me.grpClearanceGG.Text = "Y+R Clearance Enabled When Checked"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(562, 124)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 30)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSet
        '
        Me.btnSet.Location = New System.Drawing.Point(702, 124)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(100, 30)
        Me.btnSet.TabIndex = 2
        Me.btnSet.Text = "&Set"
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'frmMmuClearance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(814, 166)
        Me.Controls.Add(Me.grpClearance)
        Me.Controls.Add(Me.grpClearanceGG)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSet)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMmuClearance"
        Me.Text = "MMU2 Clearance"
        Me.ResumeLayout(False)

    End Sub
End Class
