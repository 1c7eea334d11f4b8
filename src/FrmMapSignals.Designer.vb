<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMapSignals
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblFace As System.Windows.Forms.Label
    Friend WithEvents cmbFace As System.Windows.Forms.ComboBox
    Friend WithEvents lblChannel As System.Windows.Forms.Label
    Friend WithEvents numChannel As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblChannelGa As System.Windows.Forms.Label
    Friend WithEvents numChannelGa As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblColor As System.Windows.Forms.Label
    Friend WithEvents cmbColor As System.Windows.Forms.ComboBox
    Friend WithEvents lblDriver As System.Windows.Forms.Label
    Friend WithEvents cmbDriver As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblFace = New System.Windows.Forms.Label()
        Me.cmbFace = New System.Windows.Forms.ComboBox()
        Me.lblChannel = New System.Windows.Forms.Label()
        Me.numChannel = New System.Windows.Forms.NumericUpDown()
        Me.lblChannelGa = New System.Windows.Forms.Label()
        Me.numChannelGa = New System.Windows.Forms.NumericUpDown()
        Me.lblColor = New System.Windows.Forms.Label()
        Me.cmbColor = New System.Windows.Forms.ComboBox()
        Me.lblDriver = New System.Windows.Forms.Label()
        Me.cmbDriver = New System.Windows.Forms.ComboBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.numChannel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChannelGa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFace
        '
        Me.lblFace.AutoSize = True
        Me.lblFace.Location = New System.Drawing.Point(12, 15)
        Me.lblFace.Name = "lblFace"
        Me.lblFace.Text = "Signal Type"
        '
        'cmbFace
        '
        Me.cmbFace.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFace.Location = New System.Drawing.Point(110, 12)
        Me.cmbFace.Name = "cmbFace"
        Me.cmbFace.Size = New System.Drawing.Size(260, 21)
        Me.cmbFace.TabIndex = 0
        '
        'lblChannel
        '
        Me.lblChannel.AutoSize = True
        Me.lblChannel.Location = New System.Drawing.Point(12, 45)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Text = "Channel (OLP)"
        '
        'numChannel
        '
        Me.numChannel.Location = New System.Drawing.Point(110, 42)
        Me.numChannel.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.numChannel.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numChannel.Name = "numChannel"
        Me.numChannel.Size = New System.Drawing.Size(60, 20)
        Me.numChannel.TabIndex = 1
        Me.numChannel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblChannelGa
        '
        Me.lblChannelGa.AutoSize = True
        Me.lblChannelGa.Location = New System.Drawing.Point(12, 75)
        Me.lblChannelGa.Name = "lblChannelGa"
        Me.lblChannelGa.Text = "GA / fYa Channel"
        '
        'numChannelGa
        '
        Me.numChannelGa.Location = New System.Drawing.Point(110, 72)
        Me.numChannelGa.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.numChannelGa.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numChannelGa.Name = "numChannelGa"
        Me.numChannelGa.Size = New System.Drawing.Size(60, 20)
        Me.numChannelGa.TabIndex = 2
        Me.numChannelGa.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblColor
        '
        Me.lblColor.AutoSize = True
        Me.lblColor.Location = New System.Drawing.Point(12, 105)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.Text = "Beacon Color"
        '
        'cmbColor
        '
        Me.cmbColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbColor.Items.AddRange(New Object() {"Red", "Yellow", "Green", "Blue", "White"})
        Me.cmbColor.Location = New System.Drawing.Point(110, 102)
        Me.cmbColor.Name = "cmbColor"
        Me.cmbColor.Size = New System.Drawing.Size(100, 21)
        Me.cmbColor.SelectedIndex = 0
        Me.cmbColor.TabIndex = 3
        '
        'lblDriver
        '
        Me.lblDriver.AutoSize = True
        Me.lblDriver.Location = New System.Drawing.Point(12, 135)
        Me.lblDriver.Name = "lblDriver"
        Me.lblDriver.Text = "Beacon Driver"
        '
        'cmbDriver
        '
        Me.cmbDriver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDriver.Items.AddRange(New Object() {"Red", "Yellow", "Green", "Blue", "White"})
        Me.cmbDriver.Location = New System.Drawing.Point(110, 132)
        Me.cmbDriver.Name = "cmbDriver"
        Me.cmbDriver.Size = New System.Drawing.Size(100, 21)
        Me.cmbDriver.SelectedIndex = 0
        Me.cmbDriver.TabIndex = 4
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(214, 170)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(295, 170)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'FrmMapSignals
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(384, 207)
        Me.Controls.Add(Me.lblFace)
        Me.Controls.Add(Me.cmbFace)
        Me.Controls.Add(Me.lblChannel)
        Me.Controls.Add(Me.numChannel)
        Me.Controls.Add(Me.lblChannelGa)
        Me.Controls.Add(Me.numChannelGa)
        Me.Controls.Add(Me.lblColor)
        Me.Controls.Add(Me.cmbColor)
        Me.Controls.Add(Me.lblDriver)
        Me.Controls.Add(Me.cmbDriver)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMapSignals"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Signal Head"
        CType(Me.numChannel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChannelGa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
