<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSettings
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
        Me.chkSettingsTurbo = New System.Windows.Forms.CheckBox()
        Me.chkSettingsAutoConnect = New System.Windows.Forms.CheckBox()
        Me.chkSettingsTime12 = New System.Windows.Forms.CheckBox()
        Me.chkSettingsBackground = New System.Windows.Forms.CheckBox()
        Me.chkSettingsTx485 = New System.Windows.Forms.CheckBox()
        Me.chkSettingsCmuEnable = New System.Windows.Forms.CheckBox()
        Me.lblSerialLogLength = New System.Windows.Forms.Label()
        Me.nudSerialLogLength = New System.Windows.Forms.NumericUpDown()
        Me.lblCuTimeOffset = New System.Windows.Forms.Label()
        Me.nudCuTimeOffset = New System.Windows.Forms.NumericUpDown()
        Me.lblDefaultDirectory = New System.Windows.Forms.Label()
        Me.txtDefaultDirectory = New System.Windows.Forms.TextBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.nudSerialLogLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCuTimeOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkSettingsTurbo
        '
        Me.chkSettingsTurbo.AutoSize = True
        Me.chkSettingsTurbo.Location = New System.Drawing.Point(12, 12)
        Me.chkSettingsTurbo.Name = "chkSettingsTurbo"
        Me.chkSettingsTurbo.TabIndex = 0
        Me.chkSettingsTurbo.Text = "Tx Turbo Mode"
        Me.chkSettingsTurbo.UseVisualStyleBackColor = True
        '
        'chkSettingsAutoConnect
        '
        Me.chkSettingsAutoConnect.AutoSize = True
        Me.chkSettingsAutoConnect.Location = New System.Drawing.Point(12, 35)
        Me.chkSettingsAutoConnect.Name = "chkSettingsAutoConnect"
        Me.chkSettingsAutoConnect.TabIndex = 1
        Me.chkSettingsAutoConnect.Text = "Auto Connect SIU Direct Port"
        Me.chkSettingsAutoConnect.UseVisualStyleBackColor = True
        '
        'chkSettingsTime12
        '
        Me.chkSettingsTime12.AutoSize = True
        Me.chkSettingsTime12.Location = New System.Drawing.Point(12, 58)
        Me.chkSettingsTime12.Name = "chkSettingsTime12"
        Me.chkSettingsTime12.TabIndex = 2
        Me.chkSettingsTime12.Text = "12-Hour CU Time"
        Me.chkSettingsTime12.UseVisualStyleBackColor = True
        '
        'chkSettingsBackground
        '
        Me.chkSettingsBackground.AutoSize = True
        Me.chkSettingsBackground.Location = New System.Drawing.Point(12, 81)
        Me.chkSettingsBackground.Name = "chkSettingsBackground"
        Me.chkSettingsBackground.TabIndex = 3
        Me.chkSettingsBackground.Text = "Light Background"
        Me.chkSettingsBackground.UseVisualStyleBackColor = True
        '
        'chkSettingsTx485
        '
        Me.chkSettingsTx485.AutoSize = True
        Me.chkSettingsTx485.Location = New System.Drawing.Point(12, 104)
        Me.chkSettingsTx485.Name = "chkSettingsTx485"
        Me.chkSettingsTx485.TabIndex = 4
        Me.chkSettingsTx485.Text = "RS-485 Tx Driver Mode"
        Me.chkSettingsTx485.UseVisualStyleBackColor = True
        '
        'chkSettingsCmuEnable
        '
        Me.chkSettingsCmuEnable.AutoSize = True
        Me.chkSettingsCmuEnable.Location = New System.Drawing.Point(12, 127)
        Me.chkSettingsCmuEnable.Name = "chkSettingsCmuEnable"
        Me.chkSettingsCmuEnable.TabIndex = 5
        Me.chkSettingsCmuEnable.Text = "CMU Enable"
        Me.chkSettingsCmuEnable.UseVisualStyleBackColor = True
        '
        'lblSerialLogLength
        '
        Me.lblSerialLogLength.AutoSize = True
        Me.lblSerialLogLength.Location = New System.Drawing.Point(12, 156)
        Me.lblSerialLogLength.Name = "lblSerialLogLength"
        Me.lblSerialLogLength.Text = "Serial Log Length (records)"
        '
        'nudSerialLogLength
        '
        Me.nudSerialLogLength.Location = New System.Drawing.Point(200, 154)
        Me.nudSerialLogLength.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudSerialLogLength.Name = "nudSerialLogLength"
        Me.nudSerialLogLength.Size = New System.Drawing.Size(100, 20)
        Me.nudSerialLogLength.TabIndex = 6
        '
        'lblCuTimeOffset
        '
        Me.lblCuTimeOffset.AutoSize = True
        Me.lblCuTimeOffset.Location = New System.Drawing.Point(12, 182)
        Me.lblCuTimeOffset.Name = "lblCuTimeOffset"
        Me.lblCuTimeOffset.Text = "CU Time Offset (seconds)"
        '
        'nudCuTimeOffset
        '
        Me.nudCuTimeOffset.Location = New System.Drawing.Point(200, 180)
        Me.nudCuTimeOffset.Maximum = New Decimal(Integer.MaxValue)
        Me.nudCuTimeOffset.Minimum = New Decimal(Integer.MinValue)
        Me.nudCuTimeOffset.Name = "nudCuTimeOffset"
        Me.nudCuTimeOffset.Size = New System.Drawing.Size(100, 20)
        Me.nudCuTimeOffset.TabIndex = 7
        '
        'lblDefaultDirectory
        '
        Me.lblDefaultDirectory.AutoSize = True
        Me.lblDefaultDirectory.Location = New System.Drawing.Point(12, 208)
        Me.lblDefaultDirectory.Name = "lblDefaultDirectory"
        Me.lblDefaultDirectory.Text = "Default Directory"
        '
        'txtDefaultDirectory
        '
        Me.txtDefaultDirectory.Location = New System.Drawing.Point(12, 226)
        Me.txtDefaultDirectory.Name = "txtDefaultDirectory"
        Me.txtDefaultDirectory.Size = New System.Drawing.Size(288, 20)
        Me.txtDefaultDirectory.TabIndex = 8
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(306, 224)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 9
        Me.btnBrowse.Text = "Browse..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(225, 262)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(306, 262)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'FrmSettings
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(393, 297)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.txtDefaultDirectory)
        Me.Controls.Add(Me.lblDefaultDirectory)
        Me.Controls.Add(Me.nudCuTimeOffset)
        Me.Controls.Add(Me.lblCuTimeOffset)
        Me.Controls.Add(Me.nudSerialLogLength)
        Me.Controls.Add(Me.lblSerialLogLength)
        Me.Controls.Add(Me.chkSettingsCmuEnable)
        Me.Controls.Add(Me.chkSettingsTx485)
        Me.Controls.Add(Me.chkSettingsBackground)
        Me.Controls.Add(Me.chkSettingsTime12)
        Me.Controls.Add(Me.chkSettingsAutoConnect)
        Me.Controls.Add(Me.chkSettingsTurbo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        CType(Me.nudSerialLogLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCuTimeOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents chkSettingsTurbo As System.Windows.Forms.CheckBox
    Friend WithEvents chkSettingsAutoConnect As System.Windows.Forms.CheckBox
    Friend WithEvents chkSettingsTime12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSettingsBackground As System.Windows.Forms.CheckBox
    Friend WithEvents chkSettingsTx485 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSettingsCmuEnable As System.Windows.Forms.CheckBox
    Friend WithEvents lblSerialLogLength As System.Windows.Forms.Label
    Friend WithEvents nudSerialLogLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCuTimeOffset As System.Windows.Forms.Label
    Friend WithEvents nudCuTimeOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDefaultDirectory As System.Windows.Forms.Label
    Friend WithEvents txtDefaultDirectory As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
