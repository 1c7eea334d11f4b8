<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMapDetector
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents lblSiu As System.Windows.Forms.Label
    Friend WithEvents cmbSiu As System.Windows.Forms.ComboBox
    Friend WithEvents lblInput As System.Windows.Forms.Label
    Friend WithEvents cmbInput As System.Windows.Forms.ComboBox
    Friend WithEvents lblLabel As System.Windows.Forms.Label
    Friend WithEvents txtLabel As System.Windows.Forms.TextBox
    Friend WithEvents lblVolume As System.Windows.Forms.Label
    Friend WithEvents numVolume As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblOccupancy As System.Windows.Forms.Label
    Friend WithEvents numOccupancy As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkRandomize As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblType = New System.Windows.Forms.Label()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.lblSiu = New System.Windows.Forms.Label()
        Me.cmbSiu = New System.Windows.Forms.ComboBox()
        Me.lblInput = New System.Windows.Forms.Label()
        Me.cmbInput = New System.Windows.Forms.ComboBox()
        Me.lblLabel = New System.Windows.Forms.Label()
        Me.txtLabel = New System.Windows.Forms.TextBox()
        Me.lblVolume = New System.Windows.Forms.Label()
        Me.numVolume = New System.Windows.Forms.NumericUpDown()
        Me.lblOccupancy = New System.Windows.Forms.Label()
        Me.numOccupancy = New System.Windows.Forms.NumericUpDown()
        Me.chkRandomize = New System.Windows.Forms.CheckBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.numVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numOccupancy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Location = New System.Drawing.Point(12, 15)
        Me.lblType.Name = "lblType"
        Me.lblType.Text = "Type"
        '
        'cmbType
        '
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.Items.AddRange(New Object() {"Vehicle", "Pedestrian", "Bike", "Preempt", "Train", "Volume/Occupancy"})
        Me.cmbType.Location = New System.Drawing.Point(110, 12)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(160, 21)
        Me.cmbType.SelectedIndex = 0
        Me.cmbType.TabIndex = 0
        '
        'lblSiu
        '
        Me.lblSiu.AutoSize = True
        Me.lblSiu.Location = New System.Drawing.Point(12, 45)
        Me.lblSiu.Name = "lblSiu"
        Me.lblSiu.Text = "SIU / BIU"
        '
        'cmbSiu
        '
        Me.cmbSiu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSiu.Location = New System.Drawing.Point(110, 42)
        Me.cmbSiu.Name = "cmbSiu"
        Me.cmbSiu.Size = New System.Drawing.Size(160, 21)
        Me.cmbSiu.TabIndex = 1
        '
        'lblInput
        '
        Me.lblInput.AutoSize = True
        Me.lblInput.Location = New System.Drawing.Point(12, 75)
        Me.lblInput.Name = "lblInput"
        Me.lblInput.Text = "Input"
        '
        'cmbInput
        '
        Me.cmbInput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput.Location = New System.Drawing.Point(110, 72)
        Me.cmbInput.Name = "cmbInput"
        Me.cmbInput.Size = New System.Drawing.Size(160, 21)
        Me.cmbInput.TabIndex = 2
        '
        'lblLabel
        '
        Me.lblLabel.AutoSize = True
        Me.lblLabel.Location = New System.Drawing.Point(12, 105)
        Me.lblLabel.Name = "lblLabel"
        Me.lblLabel.Text = "Label"
        '
        'txtLabel
        '
        Me.txtLabel.Location = New System.Drawing.Point(110, 102)
        Me.txtLabel.Name = "txtLabel"
        Me.txtLabel.Size = New System.Drawing.Size(160, 20)
        Me.txtLabel.TabIndex = 3
        '
        'lblVolume
        '
        Me.lblVolume.AutoSize = True
        Me.lblVolume.Location = New System.Drawing.Point(12, 135)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Text = "Volume (veh/hour)"
        '
        'numVolume
        '
        Me.numVolume.Enabled = False
        Me.numVolume.Location = New System.Drawing.Point(110, 132)
        Me.numVolume.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numVolume.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numVolume.Name = "numVolume"
        Me.numVolume.Size = New System.Drawing.Size(70, 20)
        Me.numVolume.TabIndex = 4
        Me.numVolume.Value = New Decimal(New Integer() {600, 0, 0, 0})
        '
        'lblOccupancy
        '
        Me.lblOccupancy.AutoSize = True
        Me.lblOccupancy.Location = New System.Drawing.Point(12, 165)
        Me.lblOccupancy.Name = "lblOccupancy"
        Me.lblOccupancy.Text = "Occupancy (%)"
        '
        'numOccupancy
        '
        Me.numOccupancy.Enabled = False
        Me.numOccupancy.Location = New System.Drawing.Point(110, 162)
        Me.numOccupancy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numOccupancy.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numOccupancy.Name = "numOccupancy"
        Me.numOccupancy.Size = New System.Drawing.Size(70, 20)
        Me.numOccupancy.TabIndex = 5
        Me.numOccupancy.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'chkRandomize
        '
        Me.chkRandomize.AutoSize = True
        Me.chkRandomize.Enabled = False
        Me.chkRandomize.Location = New System.Drawing.Point(110, 192)
        Me.chkRandomize.Name = "chkRandomize"
        Me.chkRandomize.TabIndex = 6
        Me.chkRandomize.Text = "Randomize"
        Me.chkRandomize.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(114, 225)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(195, 225)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'FrmMapDetector
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.cmbType)
        Me.Controls.Add(Me.lblSiu)
        Me.Controls.Add(Me.cmbSiu)
        Me.Controls.Add(Me.lblInput)
        Me.Controls.Add(Me.cmbInput)
        Me.Controls.Add(Me.lblLabel)
        Me.Controls.Add(Me.txtLabel)
        Me.Controls.Add(Me.lblVolume)
        Me.Controls.Add(Me.numVolume)
        Me.Controls.Add(Me.lblOccupancy)
        Me.Controls.Add(Me.numOccupancy)
        Me.Controls.Add(Me.chkRandomize)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMapDetector"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Detector"
        CType(Me.numVolume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOccupancy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
