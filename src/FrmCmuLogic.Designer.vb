<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCmuLogic
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpReset As System.Windows.Forms.GroupBox
    Friend WithEvents grpLF As System.Windows.Forms.GroupBox
    Friend WithEvents grpSt As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpReset = New System.Windows.Forms.GroupBox()
        Me.grpLF = New System.Windows.Forms.GroupBox()
        Me.grpSt = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'grpReset
        '
        Me.grpReset.Location = New System.Drawing.Point(12, 12)
        Me.grpReset.Name = "grpReset"
        Me.grpReset.Size = New System.Drawing.Size(420, 80)
        Me.grpReset.TabIndex = 0
        Me.grpReset.TabStop = False
        Me.grpReset.Text = "Reset Input"
        '
        'grpLF
        '
        Me.grpLF.Location = New System.Drawing.Point(12, 98)
        Me.grpLF.Name = "grpLF"
        Me.grpLF.Size = New System.Drawing.Size(420, 105)
        Me.grpLF.TabIndex = 1
        Me.grpLF.TabStop = False
        Me.grpLF.Text = "Local Flash (LF)"
        '
        'grpSt
        '
        Me.grpSt.Location = New System.Drawing.Point(12, 209)
        Me.grpSt.Name = "grpSt"
        Me.grpSt.Size = New System.Drawing.Size(420, 105)
        Me.grpSt.TabIndex = 2
        Me.grpSt.TabStop = False
        Me.grpSt.Text = "Status (ST)"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(192, 324)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 30)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(332, 324)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(100, 30)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'FrmCmuLogic
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(444, 366)
        Me.Controls.Add(Me.grpReset)
        Me.Controls.Add(Me.grpLF)
        Me.Controls.Add(Me.grpSt)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCmuLogic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configure Logic"
        Me.ResumeLayout(False)

    End Sub
End Class
