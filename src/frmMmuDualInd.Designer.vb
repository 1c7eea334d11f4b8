<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMmuDualInd
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpGY As System.Windows.Forms.GroupBox
    Friend WithEvents grpYR As System.Windows.Forms.GroupBox
    Friend WithEvents grpGR As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSet As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpGY = New System.Windows.Forms.GroupBox()
        Me.grpYR = New System.Windows.Forms.GroupBox()
        Me.grpGR = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'grpGY
        '
        Me.grpGY.Location = New System.Drawing.Point(12, 12)
        Me.grpGY.Name = "grpGY"
        Me.grpGY.Size = New System.Drawing.Size(790, 48)
        Me.grpGY.TabIndex = 0
        Me.grpGY.TabStop = False
        Me.grpGY.Text = "Green + Yellow Enabled When Checked"
        '
        'grpYR
        '
        Me.grpYR.Location = New System.Drawing.Point(12, 66)
        Me.grpYR.Name = "grpYR"
        Me.grpYR.Size = New System.Drawing.Size(790, 48)
        Me.grpYR.TabIndex = 1
        Me.grpYR.TabStop = False
        Me.grpYR.Text = "Yellow + Red Enabled When Checked"
        '
        'grpGR
        '
        Me.grpGR.Location = New System.Drawing.Point(12, 120)
        Me.grpGR.Name = "grpGR"
        Me.grpGR.Size = New System.Drawing.Size(790, 48)
        Me.grpGR.TabIndex = 2
        Me.grpGR.TabStop = False
        Me.grpGR.Text = "Green + Red Enabled When Checked"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(562, 178)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 30)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSet
        '
        Me.btnSet.Location = New System.Drawing.Point(702, 178)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(100, 30)
        Me.btnSet.TabIndex = 3
        Me.btnSet.Text = "&Set"
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'frmMmuDualInd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(814, 220)
        Me.Controls.Add(Me.grpGY)
        Me.Controls.Add(Me.grpYR)
        Me.Controls.Add(Me.grpGR)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSet)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMmuDualInd"
        Me.Text = "MMU2 Dual Indication"
        Me.ResumeLayout(False)

    End Sub
End Class
