<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMmuUnitData
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblFyaMode As System.Windows.Forms.Label
    Friend WithEvents cboFyaMode As System.Windows.Forms.ComboBox
    Friend WithEvents grpFyaEnable As System.Windows.Forms.GroupBox
    Friend WithEvents grpFyaRyEnable As System.Windows.Forms.GroupBox
    Friend WithEvents chkFyaRateDetect As System.Windows.Forms.CheckBox
    Friend WithEvents chkFyaTrapDetect As System.Windows.Forms.CheckBox
    Friend WithEvents lblMinFlash As System.Windows.Forms.Label
    Friend WithEvents nudMinFlash As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkCvmLatch As System.Windows.Forms.CheckBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSet As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblFyaMode = New System.Windows.Forms.Label()
        Me.cboFyaMode = New System.Windows.Forms.ComboBox()
        Me.grpFyaEnable = New System.Windows.Forms.GroupBox()
        Me.grpFyaRyEnable = New System.Windows.Forms.GroupBox()
        Me.chkFyaRateDetect = New System.Windows.Forms.CheckBox()
        Me.chkFyaTrapDetect = New System.Windows.Forms.CheckBox()
        Me.lblMinFlash = New System.Windows.Forms.Label()
        Me.nudMinFlash = New System.Windows.Forms.NumericUpDown()
        Me.chkCvmLatch = New System.Windows.Forms.CheckBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSet = New System.Windows.Forms.Button()
        CType(Me.nudMinFlash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFyaMode
        '
        Me.lblFyaMode.AutoSize = True
        Me.lblFyaMode.Location = New System.Drawing.Point(12, 15)
        Me.lblFyaMode.Name = "lblFyaMode"
        Me.lblFyaMode.Text = "FYA Mode"
        '
        'cboFyaMode
        '
        Me.cboFyaMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFyaMode.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H"})
        Me.cboFyaMode.Location = New System.Drawing.Point(120, 12)
        Me.cboFyaMode.Name = "cboFyaMode"
        Me.cboFyaMode.Size = New System.Drawing.Size(60, 21)
        Me.cboFyaMode.TabIndex = 0
        '
        'grpFyaEnable
        '
        Me.grpFyaEnable.Location = New System.Drawing.Point(12, 42)
        Me.grpFyaEnable.Name = "grpFyaEnable"
        Me.grpFyaEnable.Size = New System.Drawing.Size(212, 48)
        Me.grpFyaEnable.TabIndex = 1
        Me.grpFyaEnable.TabStop = False
        Me.grpFyaEnable.Text = "FYA Enabled When Checked"
        '
        'grpFyaRyEnable
        '
        Me.grpFyaRyEnable.Location = New System.Drawing.Point(236, 42)
        Me.grpFyaRyEnable.Name = "grpFyaRyEnable"
        Me.grpFyaRyEnable.Size = New System.Drawing.Size(212, 48)
        Me.grpFyaRyEnable.TabIndex = 2
        Me.grpFyaRyEnable.TabStop = False
        Me.grpFyaRyEnable.Text = "FYA Red Fault Enabled When Checked"
        '
        'chkFyaRateDetect
        '
        Me.chkFyaRateDetect.AutoSize = True
        Me.chkFyaRateDetect.Location = New System.Drawing.Point(12, 100)
        Me.chkFyaRateDetect.Name = "chkFyaRateDetect"
        Me.chkFyaRateDetect.TabIndex = 3
        Me.chkFyaRateDetect.Text = "FYA Flash Rate Detect"
        '
        'chkFyaTrapDetect
        '
        Me.chkFyaTrapDetect.AutoSize = True
        Me.chkFyaTrapDetect.Location = New System.Drawing.Point(236, 100)
        Me.chkFyaTrapDetect.Name = "chkFyaTrapDetect"
        Me.chkFyaTrapDetect.TabIndex = 4
        Me.chkFyaTrapDetect.Text = "FYA Yellow Trap Detect"
        '
        'lblMinFlash
        '
        Me.lblMinFlash.AutoSize = True
        Me.lblMinFlash.Location = New System.Drawing.Point(12, 134)
        Me.lblMinFlash.Name = "lblMinFlash"
        Me.lblMinFlash.Text = "Minimum Flash (s)"
        '
        'nudMinFlash
        '
        Me.nudMinFlash.Location = New System.Drawing.Point(120, 131)
        Me.nudMinFlash.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.nudMinFlash.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMinFlash.Name = "nudMinFlash"
        Me.nudMinFlash.Size = New System.Drawing.Size(60, 20)
        Me.nudMinFlash.TabIndex = 5
        Me.nudMinFlash.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkCvmLatch
        '
        Me.chkCvmLatch.AutoSize = True
        Me.chkCvmLatch.Location = New System.Drawing.Point(236, 133)
        Me.chkCvmLatch.Name = "chkCvmLatch"
        Me.chkCvmLatch.TabIndex = 6
        Me.chkCvmLatch.Text = "CVM Latch"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(208, 170)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 30)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSet
        '
        Me.btnSet.Location = New System.Drawing.Point(348, 170)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(100, 30)
        Me.btnSet.TabIndex = 7
        Me.btnSet.Text = "&Set"
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'frmMmuUnitData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(460, 212)
        Me.Controls.Add(Me.lblFyaMode)
        Me.Controls.Add(Me.cboFyaMode)
        Me.Controls.Add(Me.grpFyaEnable)
        Me.Controls.Add(Me.grpFyaRyEnable)
        Me.Controls.Add(Me.chkFyaRateDetect)
        Me.Controls.Add(Me.chkFyaTrapDetect)
        Me.Controls.Add(Me.lblMinFlash)
        Me.Controls.Add(Me.nudMinFlash)
        Me.Controls.Add(Me.chkCvmLatch)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSet)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMmuUnitData"
        Me.Text = "MMU2 Unit Data"
        CType(Me.nudMinFlash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
