Partial Class frmMmuPerms
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grpPremsCh15 = New System.Windows.Forms.GroupBox()
        Me.chkPerm15_16 = New System.Windows.Forms.CheckBox()
        Me.btnClearAll = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.grpPremsCh14 = New System.Windows.Forms.GroupBox()
        Me.chkPerm14_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm14_15 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh13 = New System.Windows.Forms.GroupBox()
        Me.chkPerm13_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm13_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm13_14 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh12 = New System.Windows.Forms.GroupBox()
        Me.chkPerm12_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm12_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm12_14 = New System.Windows.Forms.CheckBox()
        Me.chkPerm12_13 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh11 = New System.Windows.Forms.GroupBox()
        Me.chkPerm11_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm11_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm11_14 = New System.Windows.Forms.CheckBox()
        Me.chkPerm11_13 = New System.Windows.Forms.CheckBox()
        Me.chkPerm11_12 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh10 = New System.Windows.Forms.GroupBox()
        Me.chkPerm10_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm10_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm10_14 = New System.Windows.Forms.CheckBox()
        Me.chkPerm10_13 = New System.Windows.Forms.CheckBox()
        Me.chkPerm10_12 = New System.Windows.Forms.CheckBox()
        Me.chkPerm10_11 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh9 = New System.Windows.Forms.GroupBox()
        Me.chkPerm9_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm9_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm9_14 = New System.Windows.Forms.CheckBox()
        Me.chkPerm9_13 = New System.Windows.Forms.CheckBox()
        Me.chkPerm9_12 = New System.Windows.Forms.CheckBox()
        Me.chkPerm9_11 = New System.Windows.Forms.CheckBox()
        Me.chkPerm9_10 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh8 = New System.Windows.Forms.GroupBox()
        Me.chkPerm8_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm8_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm8_14 = New System.Windows.Forms.CheckBox()
        Me.chkPerm8_13 = New System.Windows.Forms.CheckBox()
        Me.chkPerm8_12 = New System.Windows.Forms.CheckBox()
        Me.chkPerm8_11 = New System.Windows.Forms.CheckBox()
        Me.chkPerm8_10 = New System.Windows.Forms.CheckBox()
        Me.chkPerm8_9 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh7 = New System.Windows.Forms.GroupBox()
        Me.chkPerm7_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm7_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm7_14 = New System.Windows.Forms.CheckBox()
        Me.chkPerm7_13 = New System.Windows.Forms.CheckBox()
        Me.chkPerm7_12 = New System.Windows.Forms.CheckBox()
        Me.chkPerm7_11 = New System.Windows.Forms.CheckBox()
        Me.chkPerm7_10 = New System.Windows.Forms.CheckBox()
        Me.chkPerm7_9 = New System.Windows.Forms.CheckBox()
        Me.chkPerm7_8 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh6 = New System.Windows.Forms.GroupBox()
        Me.chkPerm6_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm6_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm6_14 = New System.Windows.Forms.CheckBox()
        Me.chkPerm6_13 = New System.Windows.Forms.CheckBox()
        Me.chkPerm6_12 = New System.Windows.Forms.CheckBox()
        Me.chkPerm6_11 = New System.Windows.Forms.CheckBox()
        Me.chkPerm6_10 = New System.Windows.Forms.CheckBox()
        Me.chkPerm6_9 = New System.Windows.Forms.CheckBox()
        Me.chkPerm6_8 = New System.Windows.Forms.CheckBox()
        Me.chkPerm6_7 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh5 = New System.Windows.Forms.GroupBox()
        Me.chkPerm5_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm5_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm5_14 = New System.Windows.Forms.CheckBox()
        Me.chkPerm5_13 = New System.Windows.Forms.CheckBox()
        Me.chkPerm5_12 = New System.Windows.Forms.CheckBox()
        Me.chkPerm5_11 = New System.Windows.Forms.CheckBox()
        Me.chkPerm5_10 = New System.Windows.Forms.CheckBox()
        Me.chkPerm5_9 = New System.Windows.Forms.CheckBox()
        Me.chkPerm5_8 = New System.Windows.Forms.CheckBox()
        Me.chkPerm5_7 = New System.Windows.Forms.CheckBox()
        Me.chkPerm5_6 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh4 = New System.Windows.Forms.GroupBox()
        Me.chkPerm4_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm4_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm4_14 = New System.Windows.Forms.CheckBox()
        Me.chkPerm4_13 = New System.Windows.Forms.CheckBox()
        Me.chkPerm4_12 = New System.Windows.Forms.CheckBox()
        Me.chkPerm4_11 = New System.Windows.Forms.CheckBox()
        Me.chkPerm4_10 = New System.Windows.Forms.CheckBox()
        Me.chkPerm4_9 = New System.Windows.Forms.CheckBox()
        Me.chkPerm4_8 = New System.Windows.Forms.CheckBox()
        Me.chkPerm4_7 = New System.Windows.Forms.CheckBox()
        Me.chkPerm4_6 = New System.Windows.Forms.CheckBox()
        Me.chkPerm4_5 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh3 = New System.Windows.Forms.GroupBox()
        Me.chkPerm3_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm3_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm3_14 = New System.Windows.Forms.CheckBox()
        Me.chkPerm3_13 = New System.Windows.Forms.CheckBox()
        Me.chkPerm3_12 = New System.Windows.Forms.CheckBox()
        Me.chkPerm3_11 = New System.Windows.Forms.CheckBox()
        Me.chkPerm3_10 = New System.Windows.Forms.CheckBox()
        Me.chkPerm3_9 = New System.Windows.Forms.CheckBox()
        Me.chkPerm3_8 = New System.Windows.Forms.CheckBox()
        Me.chkPerm3_7 = New System.Windows.Forms.CheckBox()
        Me.chkPerm3_6 = New System.Windows.Forms.CheckBox()
        Me.chkPerm3_5 = New System.Windows.Forms.CheckBox()
        Me.chkPerm3_4 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh2 = New System.Windows.Forms.GroupBox()
        Me.chkPerm2_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_14 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_13 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_12 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_11 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_10 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_9 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_8 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_7 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_6 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_5 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_4 = New System.Windows.Forms.CheckBox()
        Me.chkPerm2_3 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh1 = New System.Windows.Forms.GroupBox()
        Me.chkPerm1_16 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_15 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_14 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_13 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_12 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_11 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_10 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_9 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_8 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_7 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_6 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_5 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_4 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_3 = New System.Windows.Forms.CheckBox()
        Me.chkPerm1_2 = New System.Windows.Forms.CheckBox()
        Me.grpPremsCh15.SuspendLayout()
        Me.grpPremsCh14.SuspendLayout()
        Me.grpPremsCh13.SuspendLayout()
        Me.grpPremsCh12.SuspendLayout()
        Me.grpPremsCh11.SuspendLayout()
        Me.grpPremsCh10.SuspendLayout()
        Me.grpPremsCh9.SuspendLayout()
        Me.grpPremsCh8.SuspendLayout()
        Me.grpPremsCh7.SuspendLayout()
        Me.grpPremsCh6.SuspendLayout()
        Me.grpPremsCh5.SuspendLayout()
        Me.grpPremsCh4.SuspendLayout()
        Me.grpPremsCh3.SuspendLayout()
        Me.grpPremsCh2.SuspendLayout()
        Me.grpPremsCh1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(301, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(218, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "A Channel Pair is Permissive When Checked"
        '
        'grpPremsCh15
        '
        Me.grpPremsCh15.Controls.Add(Me.chkPerm15_16)
        Me.grpPremsCh15.Location = New System.Drawing.Point(20, 581)
        Me.grpPremsCh15.Name = "grpPremsCh15"
        Me.grpPremsCh15.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh15.TabIndex = 15
        Me.grpPremsCh15.TabStop = False
        Me.grpPremsCh15.Text = "Channel 15"
        '
        'chkPerm15_16
        '
        Me.chkPerm15_16.AutoSize = True
        Me.chkPerm15_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm15_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm15_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm15_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm15_16.Location = New System.Drawing.Point(744, 15)
        Me.chkPerm15_16.Name = "chkPerm15_16"
        Me.chkPerm15_16.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm15_16.TabIndex = 14
        Me.chkPerm15_16.Text = "15-16"
        Me.chkPerm15_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm15_16.UseVisualStyleBackColor = False
        '
        'btnClearAll
        '
        Me.btnClearAll.Location = New System.Drawing.Point(25, 632)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(100, 30)
        Me.btnClearAll.TabIndex = 24
        Me.btnClearAll.Text = "Clear &All"
        Me.btnClearAll.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(598, 632)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 30)
        Me.btnCancel.TabIndex = 23
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSet
        '
        Me.btnSet.Location = New System.Drawing.Point(738, 627)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(100, 40)
        Me.btnSet.TabIndex = 22
        Me.btnSet.Text = "&Set"
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'grpPremsCh14
        '
        Me.grpPremsCh14.Controls.Add(Me.chkPerm14_16)
        Me.grpPremsCh14.Controls.Add(Me.chkPerm14_15)
        Me.grpPremsCh14.Location = New System.Drawing.Point(20, 541)
        Me.grpPremsCh14.Name = "grpPremsCh14"
        Me.grpPremsCh14.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh14.TabIndex = 38
        Me.grpPremsCh14.TabStop = False
        Me.grpPremsCh14.Text = "Channel 14"
        '
        'chkPerm14_16
        '
        Me.chkPerm14_16.AutoSize = True
        Me.chkPerm14_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm14_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm14_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm14_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm14_16.Location = New System.Drawing.Point(744, 15)
        Me.chkPerm14_16.Name = "chkPerm14_16"
        Me.chkPerm14_16.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm14_16.TabIndex = 14
        Me.chkPerm14_16.Text = "14-16"
        Me.chkPerm14_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm14_16.UseVisualStyleBackColor = False
        '
        'chkPerm14_15
        '
        Me.chkPerm14_15.AutoSize = True
        Me.chkPerm14_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm14_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm14_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm14_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm14_15.Location = New System.Drawing.Point(694, 15)
        Me.chkPerm14_15.Name = "chkPerm14_15"
        Me.chkPerm14_15.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm14_15.TabIndex = 13
        Me.chkPerm14_15.Text = "14-15"
        Me.chkPerm14_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm14_15.UseVisualStyleBackColor = False
        '
        'grpPremsCh13
        '
        Me.grpPremsCh13.Controls.Add(Me.chkPerm13_16)
        Me.grpPremsCh13.Controls.Add(Me.chkPerm13_15)
        Me.grpPremsCh13.Controls.Add(Me.chkPerm13_14)
        Me.grpPremsCh13.Location = New System.Drawing.Point(20, 501)
        Me.grpPremsCh13.Name = "grpPremsCh13"
        Me.grpPremsCh13.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh13.TabIndex = 37
        Me.grpPremsCh13.TabStop = False
        Me.grpPremsCh13.Text = "Channel 13"
        '
        'chkPerm13_16
        '
        Me.chkPerm13_16.AutoSize = True
        Me.chkPerm13_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm13_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm13_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm13_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm13_16.Location = New System.Drawing.Point(744, 15)
        Me.chkPerm13_16.Name = "chkPerm13_16"
        Me.chkPerm13_16.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm13_16.TabIndex = 14
        Me.chkPerm13_16.Text = "13-16"
        Me.chkPerm13_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm13_16.UseVisualStyleBackColor = False
        '
        'chkPerm13_15
        '
        Me.chkPerm13_15.AutoSize = True
        Me.chkPerm13_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm13_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm13_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm13_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm13_15.Location = New System.Drawing.Point(694, 15)
        Me.chkPerm13_15.Name = "chkPerm13_15"
        Me.chkPerm13_15.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm13_15.TabIndex = 13
        Me.chkPerm13_15.Text = "13-15"
        Me.chkPerm13_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm13_15.UseVisualStyleBackColor = False
        '
        'chkPerm13_14
        '
        Me.chkPerm13_14.AutoSize = True
        Me.chkPerm13_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm13_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm13_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm13_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm13_14.Location = New System.Drawing.Point(644, 15)
        Me.chkPerm13_14.Name = "chkPerm13_14"
        Me.chkPerm13_14.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm13_14.TabIndex = 12
        Me.chkPerm13_14.Text = "13-14"
        Me.chkPerm13_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm13_14.UseVisualStyleBackColor = False
        '
        'grpPremsCh12
        '
        Me.grpPremsCh12.Controls.Add(Me.chkPerm12_16)
        Me.grpPremsCh12.Controls.Add(Me.chkPerm12_15)
        Me.grpPremsCh12.Controls.Add(Me.chkPerm12_14)
        Me.grpPremsCh12.Controls.Add(Me.chkPerm12_13)
        Me.grpPremsCh12.Location = New System.Drawing.Point(20, 461)
        Me.grpPremsCh12.Name = "grpPremsCh12"
        Me.grpPremsCh12.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh12.TabIndex = 36
        Me.grpPremsCh12.TabStop = False
        Me.grpPremsCh12.Text = "Channel 12"
        '
        'chkPerm12_16
        '
        Me.chkPerm12_16.AutoSize = True
        Me.chkPerm12_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm12_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm12_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm12_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm12_16.Location = New System.Drawing.Point(744, 15)
        Me.chkPerm12_16.Name = "chkPerm12_16"
        Me.chkPerm12_16.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm12_16.TabIndex = 14
        Me.chkPerm12_16.Text = "12-16"
        Me.chkPerm12_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm12_16.UseVisualStyleBackColor = False
        '
        'chkPerm12_15
        '
        Me.chkPerm12_15.AutoSize = True
        Me.chkPerm12_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm12_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm12_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm12_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm12_15.Location = New System.Drawing.Point(694, 15)
        Me.chkPerm12_15.Name = "chkPerm12_15"
        Me.chkPerm12_15.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm12_15.TabIndex = 13
        Me.chkPerm12_15.Text = "12-15"
        Me.chkPerm12_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm12_15.UseVisualStyleBackColor = False
        '
        'chkPerm12_14
        '
        Me.chkPerm12_14.AutoSize = True
        Me.chkPerm12_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm12_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm12_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm12_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm12_14.Location = New System.Drawing.Point(644, 15)
        Me.chkPerm12_14.Name = "chkPerm12_14"
        Me.chkPerm12_14.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm12_14.TabIndex = 12
        Me.chkPerm12_14.Text = "12-14"
        Me.chkPerm12_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm12_14.UseVisualStyleBackColor = False
        '
        'chkPerm12_13
        '
        Me.chkPerm12_13.AutoSize = True
        Me.chkPerm12_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm12_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm12_13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm12_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm12_13.Location = New System.Drawing.Point(594, 15)
        Me.chkPerm12_13.Name = "chkPerm12_13"
        Me.chkPerm12_13.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm12_13.TabIndex = 11
        Me.chkPerm12_13.Text = "12-13"
        Me.chkPerm12_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm12_13.UseVisualStyleBackColor = False
        '
        'grpPremsCh11
        '
        Me.grpPremsCh11.Controls.Add(Me.chkPerm11_16)
        Me.grpPremsCh11.Controls.Add(Me.chkPerm11_15)
        Me.grpPremsCh11.Controls.Add(Me.chkPerm11_14)
        Me.grpPremsCh11.Controls.Add(Me.chkPerm11_13)
        Me.grpPremsCh11.Controls.Add(Me.chkPerm11_12)
        Me.grpPremsCh11.Location = New System.Drawing.Point(20, 421)
        Me.grpPremsCh11.Name = "grpPremsCh11"
        Me.grpPremsCh11.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh11.TabIndex = 35
        Me.grpPremsCh11.TabStop = False
        Me.grpPremsCh11.Text = "Channel 11"
        '
        'chkPerm11_16
        '
        Me.chkPerm11_16.AutoSize = True
        Me.chkPerm11_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm11_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm11_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm11_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm11_16.Location = New System.Drawing.Point(744, 15)
        Me.chkPerm11_16.Name = "chkPerm11_16"
        Me.chkPerm11_16.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm11_16.TabIndex = 14
        Me.chkPerm11_16.Text = "11-16"
        Me.chkPerm11_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm11_16.UseVisualStyleBackColor = False
        '
        'chkPerm11_15
        '
        Me.chkPerm11_15.AutoSize = True
        Me.chkPerm11_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm11_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm11_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm11_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm11_15.Location = New System.Drawing.Point(694, 15)
        Me.chkPerm11_15.Name = "chkPerm11_15"
        Me.chkPerm11_15.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm11_15.TabIndex = 13
        Me.chkPerm11_15.Text = "11-15"
        Me.chkPerm11_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm11_15.UseVisualStyleBackColor = False
        '
        'chkPerm11_14
        '
        Me.chkPerm11_14.AutoSize = True
        Me.chkPerm11_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm11_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm11_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm11_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm11_14.Location = New System.Drawing.Point(644, 15)
        Me.chkPerm11_14.Name = "chkPerm11_14"
        Me.chkPerm11_14.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm11_14.TabIndex = 12
        Me.chkPerm11_14.Text = "11-14"
        Me.chkPerm11_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm11_14.UseVisualStyleBackColor = False
        '
        'chkPerm11_13
        '
        Me.chkPerm11_13.AutoSize = True
        Me.chkPerm11_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm11_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm11_13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm11_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm11_13.Location = New System.Drawing.Point(594, 15)
        Me.chkPerm11_13.Name = "chkPerm11_13"
        Me.chkPerm11_13.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm11_13.TabIndex = 11
        Me.chkPerm11_13.Text = "11-13"
        Me.chkPerm11_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm11_13.UseVisualStyleBackColor = False
        '
        'chkPerm11_12
        '
        Me.chkPerm11_12.AutoSize = True
        Me.chkPerm11_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm11_12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm11_12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm11_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm11_12.Location = New System.Drawing.Point(544, 15)
        Me.chkPerm11_12.Name = "chkPerm11_12"
        Me.chkPerm11_12.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm11_12.TabIndex = 10
        Me.chkPerm11_12.Text = "11-12"
        Me.chkPerm11_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm11_12.UseVisualStyleBackColor = False
        '
        'grpPremsCh10
        '
        Me.grpPremsCh10.Controls.Add(Me.chkPerm10_16)
        Me.grpPremsCh10.Controls.Add(Me.chkPerm10_15)
        Me.grpPremsCh10.Controls.Add(Me.chkPerm10_14)
        Me.grpPremsCh10.Controls.Add(Me.chkPerm10_13)
        Me.grpPremsCh10.Controls.Add(Me.chkPerm10_12)
        Me.grpPremsCh10.Controls.Add(Me.chkPerm10_11)
        Me.grpPremsCh10.Location = New System.Drawing.Point(20, 381)
        Me.grpPremsCh10.Name = "grpPremsCh10"
        Me.grpPremsCh10.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh10.TabIndex = 34
        Me.grpPremsCh10.TabStop = False
        Me.grpPremsCh10.Text = "Channel 10"
        '
        'chkPerm10_16
        '
        Me.chkPerm10_16.AutoSize = True
        Me.chkPerm10_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm10_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm10_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm10_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm10_16.Location = New System.Drawing.Point(744, 15)
        Me.chkPerm10_16.Name = "chkPerm10_16"
        Me.chkPerm10_16.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm10_16.TabIndex = 14
        Me.chkPerm10_16.Text = "10-16"
        Me.chkPerm10_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm10_16.UseVisualStyleBackColor = False
        '
        'chkPerm10_15
        '
        Me.chkPerm10_15.AutoSize = True
        Me.chkPerm10_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm10_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm10_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm10_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm10_15.Location = New System.Drawing.Point(694, 15)
        Me.chkPerm10_15.Name = "chkPerm10_15"
        Me.chkPerm10_15.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm10_15.TabIndex = 13
        Me.chkPerm10_15.Text = "10-15"
        Me.chkPerm10_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm10_15.UseVisualStyleBackColor = False
        '
        'chkPerm10_14
        '
        Me.chkPerm10_14.AutoSize = True
        Me.chkPerm10_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm10_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm10_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm10_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm10_14.Location = New System.Drawing.Point(644, 15)
        Me.chkPerm10_14.Name = "chkPerm10_14"
        Me.chkPerm10_14.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm10_14.TabIndex = 12
        Me.chkPerm10_14.Text = "10-14"
        Me.chkPerm10_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm10_14.UseVisualStyleBackColor = False
        '
        'chkPerm10_13
        '
        Me.chkPerm10_13.AutoSize = True
        Me.chkPerm10_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm10_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm10_13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm10_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm10_13.Location = New System.Drawing.Point(594, 15)
        Me.chkPerm10_13.Name = "chkPerm10_13"
        Me.chkPerm10_13.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm10_13.TabIndex = 11
        Me.chkPerm10_13.Text = "10-13"
        Me.chkPerm10_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm10_13.UseVisualStyleBackColor = False
        '
        'chkPerm10_12
        '
        Me.chkPerm10_12.AutoSize = True
        Me.chkPerm10_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm10_12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm10_12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm10_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm10_12.Location = New System.Drawing.Point(544, 15)
        Me.chkPerm10_12.Name = "chkPerm10_12"
        Me.chkPerm10_12.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm10_12.TabIndex = 10
        Me.chkPerm10_12.Text = "10-12"
        Me.chkPerm10_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm10_12.UseVisualStyleBackColor = False
        '
        'chkPerm10_11
        '
        Me.chkPerm10_11.AutoSize = True
        Me.chkPerm10_11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm10_11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm10_11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm10_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm10_11.Location = New System.Drawing.Point(494, 15)
        Me.chkPerm10_11.Name = "chkPerm10_11"
        Me.chkPerm10_11.Size = New System.Drawing.Size(51, 17)
        Me.chkPerm10_11.TabIndex = 9
        Me.chkPerm10_11.Text = "10-11"
        Me.chkPerm10_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm10_11.UseVisualStyleBackColor = False
        '
        'grpPremsCh9
        '
        Me.grpPremsCh9.Controls.Add(Me.chkPerm9_16)
        Me.grpPremsCh9.Controls.Add(Me.chkPerm9_15)
        Me.grpPremsCh9.Controls.Add(Me.chkPerm9_14)
        Me.grpPremsCh9.Controls.Add(Me.chkPerm9_13)
        Me.grpPremsCh9.Controls.Add(Me.chkPerm9_12)
        Me.grpPremsCh9.Controls.Add(Me.chkPerm9_11)
        Me.grpPremsCh9.Controls.Add(Me.chkPerm9_10)
        Me.grpPremsCh9.Location = New System.Drawing.Point(20, 341)
        Me.grpPremsCh9.Name = "grpPremsCh9"
        Me.grpPremsCh9.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh9.TabIndex = 33
        Me.grpPremsCh9.TabStop = False
        Me.grpPremsCh9.Text = "Channel 9"
        '
        'chkPerm9_16
        '
        Me.chkPerm9_16.AutoSize = True
        Me.chkPerm9_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm9_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm9_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm9_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm9_16.Location = New System.Drawing.Point(750, 15)
        Me.chkPerm9_16.Name = "chkPerm9_16"
        Me.chkPerm9_16.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm9_16.TabIndex = 14
        Me.chkPerm9_16.Text = "9-16"
        Me.chkPerm9_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm9_16.UseVisualStyleBackColor = False
        '
        'chkPerm9_15
        '
        Me.chkPerm9_15.AutoSize = True
        Me.chkPerm9_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm9_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm9_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm9_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm9_15.Location = New System.Drawing.Point(700, 15)
        Me.chkPerm9_15.Name = "chkPerm9_15"
        Me.chkPerm9_15.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm9_15.TabIndex = 13
        Me.chkPerm9_15.Text = "9-15"
        Me.chkPerm9_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm9_15.UseVisualStyleBackColor = False
        '
        'chkPerm9_14
        '
        Me.chkPerm9_14.AutoSize = True
        Me.chkPerm9_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm9_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm9_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm9_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm9_14.Location = New System.Drawing.Point(650, 15)
        Me.chkPerm9_14.Name = "chkPerm9_14"
        Me.chkPerm9_14.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm9_14.TabIndex = 12
        Me.chkPerm9_14.Text = "9-14"
        Me.chkPerm9_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm9_14.UseVisualStyleBackColor = False
        '
        'chkPerm9_13
        '
        Me.chkPerm9_13.AutoSize = True
        Me.chkPerm9_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm9_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm9_13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm9_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm9_13.Location = New System.Drawing.Point(600, 15)
        Me.chkPerm9_13.Name = "chkPerm9_13"
        Me.chkPerm9_13.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm9_13.TabIndex = 11
        Me.chkPerm9_13.Text = "9-13"
        Me.chkPerm9_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm9_13.UseVisualStyleBackColor = False
        '
        'chkPerm9_12
        '
        Me.chkPerm9_12.AutoSize = True
        Me.chkPerm9_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm9_12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm9_12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm9_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm9_12.Location = New System.Drawing.Point(550, 15)
        Me.chkPerm9_12.Name = "chkPerm9_12"
        Me.chkPerm9_12.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm9_12.TabIndex = 10
        Me.chkPerm9_12.Text = "9-12"
        Me.chkPerm9_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm9_12.UseVisualStyleBackColor = False
        '
        'chkPerm9_11
        '
        Me.chkPerm9_11.AutoSize = True
        Me.chkPerm9_11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm9_11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm9_11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm9_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm9_11.Location = New System.Drawing.Point(500, 15)
        Me.chkPerm9_11.Name = "chkPerm9_11"
        Me.chkPerm9_11.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm9_11.TabIndex = 9
        Me.chkPerm9_11.Text = "9-11"
        Me.chkPerm9_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm9_11.UseVisualStyleBackColor = False
        '
        'chkPerm9_10
        '
        Me.chkPerm9_10.AutoSize = True
        Me.chkPerm9_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm9_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm9_10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm9_10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm9_10.Location = New System.Drawing.Point(450, 15)
        Me.chkPerm9_10.Name = "chkPerm9_10"
        Me.chkPerm9_10.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm9_10.TabIndex = 8
        Me.chkPerm9_10.Text = "9-10"
        Me.chkPerm9_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm9_10.UseVisualStyleBackColor = False
        '
        'grpPremsCh8
        '
        Me.grpPremsCh8.Controls.Add(Me.chkPerm8_16)
        Me.grpPremsCh8.Controls.Add(Me.chkPerm8_15)
        Me.grpPremsCh8.Controls.Add(Me.chkPerm8_14)
        Me.grpPremsCh8.Controls.Add(Me.chkPerm8_13)
        Me.grpPremsCh8.Controls.Add(Me.chkPerm8_12)
        Me.grpPremsCh8.Controls.Add(Me.chkPerm8_11)
        Me.grpPremsCh8.Controls.Add(Me.chkPerm8_10)
        Me.grpPremsCh8.Controls.Add(Me.chkPerm8_9)
        Me.grpPremsCh8.Location = New System.Drawing.Point(20, 301)
        Me.grpPremsCh8.Name = "grpPremsCh8"
        Me.grpPremsCh8.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh8.TabIndex = 32
        Me.grpPremsCh8.TabStop = False
        Me.grpPremsCh8.Text = "Channel 8"
        '
        'chkPerm8_16
        '
        Me.chkPerm8_16.AutoSize = True
        Me.chkPerm8_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm8_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm8_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm8_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm8_16.Location = New System.Drawing.Point(750, 15)
        Me.chkPerm8_16.Name = "chkPerm8_16"
        Me.chkPerm8_16.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm8_16.TabIndex = 14
        Me.chkPerm8_16.Text = "8-16"
        Me.chkPerm8_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm8_16.UseVisualStyleBackColor = False
        '
        'chkPerm8_15
        '
        Me.chkPerm8_15.AutoSize = True
        Me.chkPerm8_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm8_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm8_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm8_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm8_15.Location = New System.Drawing.Point(700, 15)
        Me.chkPerm8_15.Name = "chkPerm8_15"
        Me.chkPerm8_15.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm8_15.TabIndex = 13
        Me.chkPerm8_15.Text = "8-15"
        Me.chkPerm8_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm8_15.UseVisualStyleBackColor = False
        '
        'chkPerm8_14
        '
        Me.chkPerm8_14.AutoSize = True
        Me.chkPerm8_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm8_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm8_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm8_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm8_14.Location = New System.Drawing.Point(650, 15)
        Me.chkPerm8_14.Name = "chkPerm8_14"
        Me.chkPerm8_14.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm8_14.TabIndex = 12
        Me.chkPerm8_14.Text = "8-14"
        Me.chkPerm8_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm8_14.UseVisualStyleBackColor = False
        '
        'chkPerm8_13
        '
        Me.chkPerm8_13.AutoSize = True
        Me.chkPerm8_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm8_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm8_13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm8_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm8_13.Location = New System.Drawing.Point(600, 15)
        Me.chkPerm8_13.Name = "chkPerm8_13"
        Me.chkPerm8_13.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm8_13.TabIndex = 11
        Me.chkPerm8_13.Text = "8-13"
        Me.chkPerm8_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm8_13.UseVisualStyleBackColor = False
        '
        'chkPerm8_12
        '
        Me.chkPerm8_12.AutoSize = True
        Me.chkPerm8_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm8_12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm8_12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm8_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm8_12.Location = New System.Drawing.Point(550, 15)
        Me.chkPerm8_12.Name = "chkPerm8_12"
        Me.chkPerm8_12.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm8_12.TabIndex = 10
        Me.chkPerm8_12.Text = "8-12"
        Me.chkPerm8_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm8_12.UseVisualStyleBackColor = False
        '
        'chkPerm8_11
        '
        Me.chkPerm8_11.AutoSize = True
        Me.chkPerm8_11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm8_11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm8_11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm8_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm8_11.Location = New System.Drawing.Point(500, 15)
        Me.chkPerm8_11.Name = "chkPerm8_11"
        Me.chkPerm8_11.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm8_11.TabIndex = 9
        Me.chkPerm8_11.Text = "8-11"
        Me.chkPerm8_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm8_11.UseVisualStyleBackColor = False
        '
        'chkPerm8_10
        '
        Me.chkPerm8_10.AutoSize = True
        Me.chkPerm8_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm8_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm8_10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm8_10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm8_10.Location = New System.Drawing.Point(450, 15)
        Me.chkPerm8_10.Name = "chkPerm8_10"
        Me.chkPerm8_10.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm8_10.TabIndex = 8
        Me.chkPerm8_10.Text = "8-10"
        Me.chkPerm8_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm8_10.UseVisualStyleBackColor = False
        '
        'chkPerm8_9
        '
        Me.chkPerm8_9.AutoSize = True
        Me.chkPerm8_9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm8_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm8_9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm8_9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm8_9.Location = New System.Drawing.Point(400, 15)
        Me.chkPerm8_9.Name = "chkPerm8_9"
        Me.chkPerm8_9.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm8_9.TabIndex = 7
        Me.chkPerm8_9.Text = "8-9"
        Me.chkPerm8_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm8_9.UseVisualStyleBackColor = False
        '
        'grpPremsCh7
        '
        Me.grpPremsCh7.Controls.Add(Me.chkPerm7_16)
        Me.grpPremsCh7.Controls.Add(Me.chkPerm7_15)
        Me.grpPremsCh7.Controls.Add(Me.chkPerm7_14)
        Me.grpPremsCh7.Controls.Add(Me.chkPerm7_13)
        Me.grpPremsCh7.Controls.Add(Me.chkPerm7_12)
        Me.grpPremsCh7.Controls.Add(Me.chkPerm7_11)
        Me.grpPremsCh7.Controls.Add(Me.chkPerm7_10)
        Me.grpPremsCh7.Controls.Add(Me.chkPerm7_9)
        Me.grpPremsCh7.Controls.Add(Me.chkPerm7_8)
        Me.grpPremsCh7.Location = New System.Drawing.Point(20, 261)
        Me.grpPremsCh7.Name = "grpPremsCh7"
        Me.grpPremsCh7.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh7.TabIndex = 31
        Me.grpPremsCh7.TabStop = False
        Me.grpPremsCh7.Text = "Channel 7"
        '
        'chkPerm7_16
        '
        Me.chkPerm7_16.AutoSize = True
        Me.chkPerm7_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm7_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm7_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm7_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm7_16.Location = New System.Drawing.Point(750, 15)
        Me.chkPerm7_16.Name = "chkPerm7_16"
        Me.chkPerm7_16.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm7_16.TabIndex = 14
        Me.chkPerm7_16.Text = "7-16"
        Me.chkPerm7_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm7_16.UseVisualStyleBackColor = False
        '
        'chkPerm7_15
        '
        Me.chkPerm7_15.AutoSize = True
        Me.chkPerm7_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm7_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm7_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm7_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm7_15.Location = New System.Drawing.Point(700, 15)
        Me.chkPerm7_15.Name = "chkPerm7_15"
        Me.chkPerm7_15.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm7_15.TabIndex = 13
        Me.chkPerm7_15.Text = "7-15"
        Me.chkPerm7_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm7_15.UseVisualStyleBackColor = False
        '
        'chkPerm7_14
        '
        Me.chkPerm7_14.AutoSize = True
        Me.chkPerm7_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm7_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm7_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm7_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm7_14.Location = New System.Drawing.Point(650, 15)
        Me.chkPerm7_14.Name = "chkPerm7_14"
        Me.chkPerm7_14.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm7_14.TabIndex = 12
        Me.chkPerm7_14.Text = "7-14"
        Me.chkPerm7_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm7_14.UseVisualStyleBackColor = False
        '
        'chkPerm7_13
        '
        Me.chkPerm7_13.AutoSize = True
        Me.chkPerm7_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm7_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm7_13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm7_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm7_13.Location = New System.Drawing.Point(600, 15)
        Me.chkPerm7_13.Name = "chkPerm7_13"
        Me.chkPerm7_13.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm7_13.TabIndex = 11
        Me.chkPerm7_13.Text = "7-13"
        Me.chkPerm7_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm7_13.UseVisualStyleBackColor = False
        '
        'chkPerm7_12
        '
        Me.chkPerm7_12.AutoSize = True
        Me.chkPerm7_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm7_12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm7_12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm7_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm7_12.Location = New System.Drawing.Point(550, 15)
        Me.chkPerm7_12.Name = "chkPerm7_12"
        Me.chkPerm7_12.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm7_12.TabIndex = 10
        Me.chkPerm7_12.Text = "7-12"
        Me.chkPerm7_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm7_12.UseVisualStyleBackColor = False
        '
        'chkPerm7_11
        '
        Me.chkPerm7_11.AutoSize = True
        Me.chkPerm7_11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm7_11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm7_11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm7_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm7_11.Location = New System.Drawing.Point(500, 15)
        Me.chkPerm7_11.Name = "chkPerm7_11"
        Me.chkPerm7_11.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm7_11.TabIndex = 9
        Me.chkPerm7_11.Text = "7-11"
        Me.chkPerm7_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm7_11.UseVisualStyleBackColor = False
        '
        'chkPerm7_10
        '
        Me.chkPerm7_10.AutoSize = True
        Me.chkPerm7_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm7_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm7_10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm7_10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm7_10.Location = New System.Drawing.Point(450, 15)
        Me.chkPerm7_10.Name = "chkPerm7_10"
        Me.chkPerm7_10.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm7_10.TabIndex = 8
        Me.chkPerm7_10.Text = "7-10"
        Me.chkPerm7_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm7_10.UseVisualStyleBackColor = False
        '
        'chkPerm7_9
        '
        Me.chkPerm7_9.AutoSize = True
        Me.chkPerm7_9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm7_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm7_9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm7_9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm7_9.Location = New System.Drawing.Point(400, 15)
        Me.chkPerm7_9.Name = "chkPerm7_9"
        Me.chkPerm7_9.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm7_9.TabIndex = 7
        Me.chkPerm7_9.Text = "7-9"
        Me.chkPerm7_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm7_9.UseVisualStyleBackColor = False
        '
        'chkPerm7_8
        '
        Me.chkPerm7_8.AutoSize = True
        Me.chkPerm7_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm7_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm7_8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm7_8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm7_8.Location = New System.Drawing.Point(350, 15)
        Me.chkPerm7_8.Name = "chkPerm7_8"
        Me.chkPerm7_8.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm7_8.TabIndex = 6
        Me.chkPerm7_8.Text = "7-8"
        Me.chkPerm7_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm7_8.UseVisualStyleBackColor = False
        '
        'grpPremsCh6
        '
        Me.grpPremsCh6.Controls.Add(Me.chkPerm6_16)
        Me.grpPremsCh6.Controls.Add(Me.chkPerm6_15)
        Me.grpPremsCh6.Controls.Add(Me.chkPerm6_14)
        Me.grpPremsCh6.Controls.Add(Me.chkPerm6_13)
        Me.grpPremsCh6.Controls.Add(Me.chkPerm6_12)
        Me.grpPremsCh6.Controls.Add(Me.chkPerm6_11)
        Me.grpPremsCh6.Controls.Add(Me.chkPerm6_10)
        Me.grpPremsCh6.Controls.Add(Me.chkPerm6_9)
        Me.grpPremsCh6.Controls.Add(Me.chkPerm6_8)
        Me.grpPremsCh6.Controls.Add(Me.chkPerm6_7)
        Me.grpPremsCh6.Location = New System.Drawing.Point(20, 221)
        Me.grpPremsCh6.Name = "grpPremsCh6"
        Me.grpPremsCh6.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh6.TabIndex = 30
        Me.grpPremsCh6.TabStop = False
        Me.grpPremsCh6.Text = "Channel 6"
        '
        'chkPerm6_16
        '
        Me.chkPerm6_16.AutoSize = True
        Me.chkPerm6_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm6_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm6_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm6_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm6_16.Location = New System.Drawing.Point(750, 15)
        Me.chkPerm6_16.Name = "chkPerm6_16"
        Me.chkPerm6_16.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm6_16.TabIndex = 14
        Me.chkPerm6_16.Text = "6-16"
        Me.chkPerm6_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm6_16.UseVisualStyleBackColor = False
        '
        'chkPerm6_15
        '
        Me.chkPerm6_15.AutoSize = True
        Me.chkPerm6_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm6_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm6_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm6_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm6_15.Location = New System.Drawing.Point(700, 15)
        Me.chkPerm6_15.Name = "chkPerm6_15"
        Me.chkPerm6_15.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm6_15.TabIndex = 13
        Me.chkPerm6_15.Text = "6-15"
        Me.chkPerm6_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm6_15.UseVisualStyleBackColor = False
        '
        'chkPerm6_14
        '
        Me.chkPerm6_14.AutoSize = True
        Me.chkPerm6_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm6_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm6_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm6_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm6_14.Location = New System.Drawing.Point(650, 15)
        Me.chkPerm6_14.Name = "chkPerm6_14"
        Me.chkPerm6_14.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm6_14.TabIndex = 12
        Me.chkPerm6_14.Text = "6-14"
        Me.chkPerm6_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm6_14.UseVisualStyleBackColor = False
        '
        'chkPerm6_13
        '
        Me.chkPerm6_13.AutoSize = True
        Me.chkPerm6_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm6_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm6_13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm6_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm6_13.Location = New System.Drawing.Point(600, 15)
        Me.chkPerm6_13.Name = "chkPerm6_13"
        Me.chkPerm6_13.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm6_13.TabIndex = 11
        Me.chkPerm6_13.Text = "6-13"
        Me.chkPerm6_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm6_13.UseVisualStyleBackColor = False
        '
        'chkPerm6_12
        '
        Me.chkPerm6_12.AutoSize = True
        Me.chkPerm6_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm6_12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm6_12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm6_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm6_12.Location = New System.Drawing.Point(550, 15)
        Me.chkPerm6_12.Name = "chkPerm6_12"
        Me.chkPerm6_12.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm6_12.TabIndex = 10
        Me.chkPerm6_12.Text = "6-12"
        Me.chkPerm6_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm6_12.UseVisualStyleBackColor = False
        '
        'chkPerm6_11
        '
        Me.chkPerm6_11.AutoSize = True
        Me.chkPerm6_11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm6_11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm6_11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm6_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm6_11.Location = New System.Drawing.Point(500, 15)
        Me.chkPerm6_11.Name = "chkPerm6_11"
        Me.chkPerm6_11.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm6_11.TabIndex = 9
        Me.chkPerm6_11.Text = "6-11"
        Me.chkPerm6_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm6_11.UseVisualStyleBackColor = False
        '
        'chkPerm6_10
        '
        Me.chkPerm6_10.AutoSize = True
        Me.chkPerm6_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm6_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm6_10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm6_10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm6_10.Location = New System.Drawing.Point(450, 15)
        Me.chkPerm6_10.Name = "chkPerm6_10"
        Me.chkPerm6_10.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm6_10.TabIndex = 8
        Me.chkPerm6_10.Text = "6-10"
        Me.chkPerm6_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm6_10.UseVisualStyleBackColor = False
        '
        'chkPerm6_9
        '
        Me.chkPerm6_9.AutoSize = True
        Me.chkPerm6_9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm6_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm6_9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm6_9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm6_9.Location = New System.Drawing.Point(400, 15)
        Me.chkPerm6_9.Name = "chkPerm6_9"
        Me.chkPerm6_9.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm6_9.TabIndex = 7
        Me.chkPerm6_9.Text = "6-9"
        Me.chkPerm6_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm6_9.UseVisualStyleBackColor = False
        '
        'chkPerm6_8
        '
        Me.chkPerm6_8.AutoSize = True
        Me.chkPerm6_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm6_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm6_8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm6_8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm6_8.Location = New System.Drawing.Point(350, 15)
        Me.chkPerm6_8.Name = "chkPerm6_8"
        Me.chkPerm6_8.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm6_8.TabIndex = 6
        Me.chkPerm6_8.Text = "6-8"
        Me.chkPerm6_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm6_8.UseVisualStyleBackColor = False
        '
        'chkPerm6_7
        '
        Me.chkPerm6_7.AutoSize = True
        Me.chkPerm6_7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm6_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm6_7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm6_7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm6_7.Location = New System.Drawing.Point(300, 15)
        Me.chkPerm6_7.Name = "chkPerm6_7"
        Me.chkPerm6_7.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm6_7.TabIndex = 5
        Me.chkPerm6_7.Text = "6-7"
        Me.chkPerm6_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm6_7.UseVisualStyleBackColor = False
        '
        'grpPremsCh5
        '
        Me.grpPremsCh5.Controls.Add(Me.chkPerm5_16)
        Me.grpPremsCh5.Controls.Add(Me.chkPerm5_15)
        Me.grpPremsCh5.Controls.Add(Me.chkPerm5_14)
        Me.grpPremsCh5.Controls.Add(Me.chkPerm5_13)
        Me.grpPremsCh5.Controls.Add(Me.chkPerm5_12)
        Me.grpPremsCh5.Controls.Add(Me.chkPerm5_11)
        Me.grpPremsCh5.Controls.Add(Me.chkPerm5_10)
        Me.grpPremsCh5.Controls.Add(Me.chkPerm5_9)
        Me.grpPremsCh5.Controls.Add(Me.chkPerm5_8)
        Me.grpPremsCh5.Controls.Add(Me.chkPerm5_7)
        Me.grpPremsCh5.Controls.Add(Me.chkPerm5_6)
        Me.grpPremsCh5.Location = New System.Drawing.Point(20, 181)
        Me.grpPremsCh5.Name = "grpPremsCh5"
        Me.grpPremsCh5.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh5.TabIndex = 29
        Me.grpPremsCh5.TabStop = False
        Me.grpPremsCh5.Text = "Channel 5"
        '
        'chkPerm5_16
        '
        Me.chkPerm5_16.AutoSize = True
        Me.chkPerm5_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm5_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm5_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm5_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm5_16.Location = New System.Drawing.Point(750, 15)
        Me.chkPerm5_16.Name = "chkPerm5_16"
        Me.chkPerm5_16.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm5_16.TabIndex = 14
        Me.chkPerm5_16.Text = "5-16"
        Me.chkPerm5_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm5_16.UseVisualStyleBackColor = False
        '
        'chkPerm5_15
        '
        Me.chkPerm5_15.AutoSize = True
        Me.chkPerm5_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm5_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm5_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm5_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm5_15.Location = New System.Drawing.Point(700, 15)
        Me.chkPerm5_15.Name = "chkPerm5_15"
        Me.chkPerm5_15.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm5_15.TabIndex = 13
        Me.chkPerm5_15.Text = "5-15"
        Me.chkPerm5_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm5_15.UseVisualStyleBackColor = False
        '
        'chkPerm5_14
        '
        Me.chkPerm5_14.AutoSize = True
        Me.chkPerm5_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm5_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm5_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm5_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm5_14.Location = New System.Drawing.Point(650, 15)
        Me.chkPerm5_14.Name = "chkPerm5_14"
        Me.chkPerm5_14.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm5_14.TabIndex = 12
        Me.chkPerm5_14.Text = "5-14"
        Me.chkPerm5_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm5_14.UseVisualStyleBackColor = False
        '
        'chkPerm5_13
        '
        Me.chkPerm5_13.AutoSize = True
        Me.chkPerm5_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm5_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm5_13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm5_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm5_13.Location = New System.Drawing.Point(600, 15)
        Me.chkPerm5_13.Name = "chkPerm5_13"
        Me.chkPerm5_13.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm5_13.TabIndex = 11
        Me.chkPerm5_13.Text = "5-13"
        Me.chkPerm5_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm5_13.UseVisualStyleBackColor = False
        '
        'chkPerm5_12
        '
        Me.chkPerm5_12.AutoSize = True
        Me.chkPerm5_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm5_12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm5_12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm5_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm5_12.Location = New System.Drawing.Point(550, 15)
        Me.chkPerm5_12.Name = "chkPerm5_12"
        Me.chkPerm5_12.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm5_12.TabIndex = 10
        Me.chkPerm5_12.Text = "5-12"
        Me.chkPerm5_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm5_12.UseVisualStyleBackColor = False
        '
        'chkPerm5_11
        '
        Me.chkPerm5_11.AutoSize = True
        Me.chkPerm5_11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm5_11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm5_11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm5_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm5_11.Location = New System.Drawing.Point(500, 15)
        Me.chkPerm5_11.Name = "chkPerm5_11"
        Me.chkPerm5_11.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm5_11.TabIndex = 9
        Me.chkPerm5_11.Text = "5-11"
        Me.chkPerm5_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm5_11.UseVisualStyleBackColor = False
        '
        'chkPerm5_10
        '
        Me.chkPerm5_10.AutoSize = True
        Me.chkPerm5_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm5_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm5_10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm5_10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm5_10.Location = New System.Drawing.Point(450, 15)
        Me.chkPerm5_10.Name = "chkPerm5_10"
        Me.chkPerm5_10.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm5_10.TabIndex = 8
        Me.chkPerm5_10.Text = "5-10"
        Me.chkPerm5_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm5_10.UseVisualStyleBackColor = False
        '
        'chkPerm5_9
        '
        Me.chkPerm5_9.AutoSize = True
        Me.chkPerm5_9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm5_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm5_9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm5_9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm5_9.Location = New System.Drawing.Point(400, 15)
        Me.chkPerm5_9.Name = "chkPerm5_9"
        Me.chkPerm5_9.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm5_9.TabIndex = 7
        Me.chkPerm5_9.Text = "5-9"
        Me.chkPerm5_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm5_9.UseVisualStyleBackColor = False
        '
        'chkPerm5_8
        '
        Me.chkPerm5_8.AutoSize = True
        Me.chkPerm5_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm5_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm5_8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm5_8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm5_8.Location = New System.Drawing.Point(350, 15)
        Me.chkPerm5_8.Name = "chkPerm5_8"
        Me.chkPerm5_8.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm5_8.TabIndex = 6
        Me.chkPerm5_8.Text = "5-8"
        Me.chkPerm5_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm5_8.UseVisualStyleBackColor = False
        '
        'chkPerm5_7
        '
        Me.chkPerm5_7.AutoSize = True
        Me.chkPerm5_7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm5_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm5_7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm5_7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm5_7.Location = New System.Drawing.Point(300, 15)
        Me.chkPerm5_7.Name = "chkPerm5_7"
        Me.chkPerm5_7.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm5_7.TabIndex = 5
        Me.chkPerm5_7.Text = "5-7"
        Me.chkPerm5_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm5_7.UseVisualStyleBackColor = False
        '
        'chkPerm5_6
        '
        Me.chkPerm5_6.AutoSize = True
        Me.chkPerm5_6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm5_6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm5_6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm5_6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm5_6.Location = New System.Drawing.Point(250, 15)
        Me.chkPerm5_6.Name = "chkPerm5_6"
        Me.chkPerm5_6.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm5_6.TabIndex = 4
        Me.chkPerm5_6.Text = "5-6"
        Me.chkPerm5_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm5_6.UseVisualStyleBackColor = False
        '
        'grpPremsCh4
        '
        Me.grpPremsCh4.Controls.Add(Me.chkPerm4_16)
        Me.grpPremsCh4.Controls.Add(Me.chkPerm4_15)
        Me.grpPremsCh4.Controls.Add(Me.chkPerm4_14)
        Me.grpPremsCh4.Controls.Add(Me.chkPerm4_13)
        Me.grpPremsCh4.Controls.Add(Me.chkPerm4_12)
        Me.grpPremsCh4.Controls.Add(Me.chkPerm4_11)
        Me.grpPremsCh4.Controls.Add(Me.chkPerm4_10)
        Me.grpPremsCh4.Controls.Add(Me.chkPerm4_9)
        Me.grpPremsCh4.Controls.Add(Me.chkPerm4_8)
        Me.grpPremsCh4.Controls.Add(Me.chkPerm4_7)
        Me.grpPremsCh4.Controls.Add(Me.chkPerm4_6)
        Me.grpPremsCh4.Controls.Add(Me.chkPerm4_5)
        Me.grpPremsCh4.Location = New System.Drawing.Point(20, 141)
        Me.grpPremsCh4.Name = "grpPremsCh4"
        Me.grpPremsCh4.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh4.TabIndex = 28
        Me.grpPremsCh4.TabStop = False
        Me.grpPremsCh4.Text = "Channel 4"
        '
        'chkPerm4_16
        '
        Me.chkPerm4_16.AutoSize = True
        Me.chkPerm4_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm4_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm4_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm4_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm4_16.Location = New System.Drawing.Point(750, 15)
        Me.chkPerm4_16.Name = "chkPerm4_16"
        Me.chkPerm4_16.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm4_16.TabIndex = 14
        Me.chkPerm4_16.Text = "4-16"
        Me.chkPerm4_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm4_16.UseVisualStyleBackColor = False
        '
        'chkPerm4_15
        '
        Me.chkPerm4_15.AutoSize = True
        Me.chkPerm4_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm4_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm4_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm4_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm4_15.Location = New System.Drawing.Point(700, 15)
        Me.chkPerm4_15.Name = "chkPerm4_15"
        Me.chkPerm4_15.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm4_15.TabIndex = 13
        Me.chkPerm4_15.Text = "4-15"
        Me.chkPerm4_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm4_15.UseVisualStyleBackColor = False
        '
        'chkPerm4_14
        '
        Me.chkPerm4_14.AutoSize = True
        Me.chkPerm4_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm4_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm4_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm4_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm4_14.Location = New System.Drawing.Point(650, 15)
        Me.chkPerm4_14.Name = "chkPerm4_14"
        Me.chkPerm4_14.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm4_14.TabIndex = 12
        Me.chkPerm4_14.Text = "4-14"
        Me.chkPerm4_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm4_14.UseVisualStyleBackColor = False
        '
        'chkPerm4_13
        '
        Me.chkPerm4_13.AutoSize = True
        Me.chkPerm4_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm4_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm4_13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm4_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm4_13.Location = New System.Drawing.Point(600, 15)
        Me.chkPerm4_13.Name = "chkPerm4_13"
        Me.chkPerm4_13.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm4_13.TabIndex = 11
        Me.chkPerm4_13.Text = "4-13"
        Me.chkPerm4_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm4_13.UseVisualStyleBackColor = False
        '
        'chkPerm4_12
        '
        Me.chkPerm4_12.AutoSize = True
        Me.chkPerm4_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm4_12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm4_12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm4_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm4_12.Location = New System.Drawing.Point(550, 15)
        Me.chkPerm4_12.Name = "chkPerm4_12"
        Me.chkPerm4_12.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm4_12.TabIndex = 10
        Me.chkPerm4_12.Text = "4-12"
        Me.chkPerm4_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm4_12.UseVisualStyleBackColor = False
        '
        'chkPerm4_11
        '
        Me.chkPerm4_11.AutoSize = True
        Me.chkPerm4_11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm4_11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm4_11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm4_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm4_11.Location = New System.Drawing.Point(500, 15)
        Me.chkPerm4_11.Name = "chkPerm4_11"
        Me.chkPerm4_11.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm4_11.TabIndex = 9
        Me.chkPerm4_11.Text = "4-11"
        Me.chkPerm4_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm4_11.UseVisualStyleBackColor = False
        '
        'chkPerm4_10
        '
        Me.chkPerm4_10.AutoSize = True
        Me.chkPerm4_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm4_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm4_10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm4_10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm4_10.Location = New System.Drawing.Point(450, 15)
        Me.chkPerm4_10.Name = "chkPerm4_10"
        Me.chkPerm4_10.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm4_10.TabIndex = 8
        Me.chkPerm4_10.Text = "4-10"
        Me.chkPerm4_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm4_10.UseVisualStyleBackColor = False
        '
        'chkPerm4_9
        '
        Me.chkPerm4_9.AutoSize = True
        Me.chkPerm4_9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm4_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm4_9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm4_9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm4_9.Location = New System.Drawing.Point(400, 15)
        Me.chkPerm4_9.Name = "chkPerm4_9"
        Me.chkPerm4_9.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm4_9.TabIndex = 7
        Me.chkPerm4_9.Text = "4-9"
        Me.chkPerm4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm4_9.UseVisualStyleBackColor = False
        '
        'chkPerm4_8
        '
        Me.chkPerm4_8.AutoSize = True
        Me.chkPerm4_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm4_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm4_8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm4_8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm4_8.Location = New System.Drawing.Point(350, 15)
        Me.chkPerm4_8.Name = "chkPerm4_8"
        Me.chkPerm4_8.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm4_8.TabIndex = 6
        Me.chkPerm4_8.Text = "4-8"
        Me.chkPerm4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm4_8.UseVisualStyleBackColor = False
        '
        'chkPerm4_7
        '
        Me.chkPerm4_7.AutoSize = True
        Me.chkPerm4_7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm4_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm4_7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm4_7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm4_7.Location = New System.Drawing.Point(300, 15)
        Me.chkPerm4_7.Name = "chkPerm4_7"
        Me.chkPerm4_7.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm4_7.TabIndex = 5
        Me.chkPerm4_7.Text = "4-7"
        Me.chkPerm4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm4_7.UseVisualStyleBackColor = False
        '
        'chkPerm4_6
        '
        Me.chkPerm4_6.AutoSize = True
        Me.chkPerm4_6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm4_6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm4_6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm4_6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm4_6.Location = New System.Drawing.Point(250, 15)
        Me.chkPerm4_6.Name = "chkPerm4_6"
        Me.chkPerm4_6.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm4_6.TabIndex = 4
        Me.chkPerm4_6.Text = "4-6"
        Me.chkPerm4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm4_6.UseVisualStyleBackColor = False
        '
        'chkPerm4_5
        '
        Me.chkPerm4_5.AutoSize = True
        Me.chkPerm4_5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm4_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm4_5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm4_5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm4_5.Location = New System.Drawing.Point(200, 15)
        Me.chkPerm4_5.Name = "chkPerm4_5"
        Me.chkPerm4_5.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm4_5.TabIndex = 3
        Me.chkPerm4_5.Text = "4-5"
        Me.chkPerm4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm4_5.UseVisualStyleBackColor = False
        '
        'grpPremsCh3
        '
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_16)
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_15)
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_14)
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_13)
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_12)
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_11)
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_10)
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_9)
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_8)
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_7)
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_6)
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_5)
        Me.grpPremsCh3.Controls.Add(Me.chkPerm3_4)
        Me.grpPremsCh3.Location = New System.Drawing.Point(20, 101)
        Me.grpPremsCh3.Name = "grpPremsCh3"
        Me.grpPremsCh3.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh3.TabIndex = 27
        Me.grpPremsCh3.TabStop = False
        Me.grpPremsCh3.Text = "Channel 3"
        '
        'chkPerm3_16
        '
        Me.chkPerm3_16.AutoSize = True
        Me.chkPerm3_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_16.Location = New System.Drawing.Point(750, 15)
        Me.chkPerm3_16.Name = "chkPerm3_16"
        Me.chkPerm3_16.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm3_16.TabIndex = 14
        Me.chkPerm3_16.Text = "3-16"
        Me.chkPerm3_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_16.UseVisualStyleBackColor = False
        '
        'chkPerm3_15
        '
        Me.chkPerm3_15.AutoSize = True
        Me.chkPerm3_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_15.Location = New System.Drawing.Point(700, 15)
        Me.chkPerm3_15.Name = "chkPerm3_15"
        Me.chkPerm3_15.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm3_15.TabIndex = 13
        Me.chkPerm3_15.Text = "3-15"
        Me.chkPerm3_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_15.UseVisualStyleBackColor = False
        '
        'chkPerm3_14
        '
        Me.chkPerm3_14.AutoSize = True
        Me.chkPerm3_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_14.Location = New System.Drawing.Point(650, 15)
        Me.chkPerm3_14.Name = "chkPerm3_14"
        Me.chkPerm3_14.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm3_14.TabIndex = 12
        Me.chkPerm3_14.Text = "3-14"
        Me.chkPerm3_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_14.UseVisualStyleBackColor = False
        '
        'chkPerm3_13
        '
        Me.chkPerm3_13.AutoSize = True
        Me.chkPerm3_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_13.Location = New System.Drawing.Point(600, 15)
        Me.chkPerm3_13.Name = "chkPerm3_13"
        Me.chkPerm3_13.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm3_13.TabIndex = 11
        Me.chkPerm3_13.Text = "3-13"
        Me.chkPerm3_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_13.UseVisualStyleBackColor = False
        '
        'chkPerm3_12
        '
        Me.chkPerm3_12.AutoSize = True
        Me.chkPerm3_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_12.Location = New System.Drawing.Point(550, 15)
        Me.chkPerm3_12.Name = "chkPerm3_12"
        Me.chkPerm3_12.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm3_12.TabIndex = 10
        Me.chkPerm3_12.Text = "3-12"
        Me.chkPerm3_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_12.UseVisualStyleBackColor = False
        '
        'chkPerm3_11
        '
        Me.chkPerm3_11.AutoSize = True
        Me.chkPerm3_11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_11.Location = New System.Drawing.Point(500, 15)
        Me.chkPerm3_11.Name = "chkPerm3_11"
        Me.chkPerm3_11.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm3_11.TabIndex = 9
        Me.chkPerm3_11.Text = "3-11"
        Me.chkPerm3_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_11.UseVisualStyleBackColor = False
        '
        'chkPerm3_10
        '
        Me.chkPerm3_10.AutoSize = True
        Me.chkPerm3_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_10.Location = New System.Drawing.Point(450, 15)
        Me.chkPerm3_10.Name = "chkPerm3_10"
        Me.chkPerm3_10.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm3_10.TabIndex = 8
        Me.chkPerm3_10.Text = "3-10"
        Me.chkPerm3_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_10.UseVisualStyleBackColor = False
        '
        'chkPerm3_9
        '
        Me.chkPerm3_9.AutoSize = True
        Me.chkPerm3_9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_9.Location = New System.Drawing.Point(400, 15)
        Me.chkPerm3_9.Name = "chkPerm3_9"
        Me.chkPerm3_9.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm3_9.TabIndex = 7
        Me.chkPerm3_9.Text = "3-9"
        Me.chkPerm3_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_9.UseVisualStyleBackColor = False
        '
        'chkPerm3_8
        '
        Me.chkPerm3_8.AutoSize = True
        Me.chkPerm3_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_8.Location = New System.Drawing.Point(350, 15)
        Me.chkPerm3_8.Name = "chkPerm3_8"
        Me.chkPerm3_8.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm3_8.TabIndex = 6
        Me.chkPerm3_8.Text = "3-8"
        Me.chkPerm3_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_8.UseVisualStyleBackColor = False
        '
        'chkPerm3_7
        '
        Me.chkPerm3_7.AutoSize = True
        Me.chkPerm3_7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_7.Location = New System.Drawing.Point(300, 15)
        Me.chkPerm3_7.Name = "chkPerm3_7"
        Me.chkPerm3_7.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm3_7.TabIndex = 5
        Me.chkPerm3_7.Text = "3-7"
        Me.chkPerm3_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_7.UseVisualStyleBackColor = False
        '
        'chkPerm3_6
        '
        Me.chkPerm3_6.AutoSize = True
        Me.chkPerm3_6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_6.Location = New System.Drawing.Point(250, 15)
        Me.chkPerm3_6.Name = "chkPerm3_6"
        Me.chkPerm3_6.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm3_6.TabIndex = 4
        Me.chkPerm3_6.Text = "3-6"
        Me.chkPerm3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_6.UseVisualStyleBackColor = False
        '
        'chkPerm3_5
        '
        Me.chkPerm3_5.AutoSize = True
        Me.chkPerm3_5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_5.Location = New System.Drawing.Point(200, 15)
        Me.chkPerm3_5.Name = "chkPerm3_5"
        Me.chkPerm3_5.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm3_5.TabIndex = 3
        Me.chkPerm3_5.Text = "3-5"
        Me.chkPerm3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_5.UseVisualStyleBackColor = False
        '
        'chkPerm3_4
        '
        Me.chkPerm3_4.AutoSize = True
        Me.chkPerm3_4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm3_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm3_4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm3_4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm3_4.Location = New System.Drawing.Point(150, 15)
        Me.chkPerm3_4.Name = "chkPerm3_4"
        Me.chkPerm3_4.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm3_4.TabIndex = 2
        Me.chkPerm3_4.Text = "3-4"
        Me.chkPerm3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm3_4.UseVisualStyleBackColor = False
        '
        'grpPremsCh2
        '
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_16)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_15)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_14)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_13)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_12)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_11)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_10)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_9)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_8)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_7)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_6)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_5)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_4)
        Me.grpPremsCh2.Controls.Add(Me.chkPerm2_3)
        Me.grpPremsCh2.Location = New System.Drawing.Point(20, 61)
        Me.grpPremsCh2.Name = "grpPremsCh2"
        Me.grpPremsCh2.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh2.TabIndex = 26
        Me.grpPremsCh2.TabStop = False
        Me.grpPremsCh2.Text = "Channel 2"
        '
        'chkPerm2_16
        '
        Me.chkPerm2_16.AutoSize = True
        Me.chkPerm2_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_16.Location = New System.Drawing.Point(750, 15)
        Me.chkPerm2_16.Name = "chkPerm2_16"
        Me.chkPerm2_16.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm2_16.TabIndex = 14
        Me.chkPerm2_16.Text = "2-16"
        Me.chkPerm2_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_16.UseVisualStyleBackColor = False
        '
        'chkPerm2_15
        '
        Me.chkPerm2_15.AutoSize = True
        Me.chkPerm2_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_15.Location = New System.Drawing.Point(700, 15)
        Me.chkPerm2_15.Name = "chkPerm2_15"
        Me.chkPerm2_15.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm2_15.TabIndex = 13
        Me.chkPerm2_15.Text = "2-15"
        Me.chkPerm2_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_15.UseVisualStyleBackColor = False
        '
        'chkPerm2_14
        '
        Me.chkPerm2_14.AutoSize = True
        Me.chkPerm2_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_14.Location = New System.Drawing.Point(650, 15)
        Me.chkPerm2_14.Name = "chkPerm2_14"
        Me.chkPerm2_14.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm2_14.TabIndex = 12
        Me.chkPerm2_14.Text = "2-14"
        Me.chkPerm2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_14.UseVisualStyleBackColor = False
        '
        'chkPerm2_13
        '
        Me.chkPerm2_13.AutoSize = True
        Me.chkPerm2_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_13.Location = New System.Drawing.Point(600, 15)
        Me.chkPerm2_13.Name = "chkPerm2_13"
        Me.chkPerm2_13.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm2_13.TabIndex = 11
        Me.chkPerm2_13.Text = "2-13"
        Me.chkPerm2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_13.UseVisualStyleBackColor = False
        '
        'chkPerm2_12
        '
        Me.chkPerm2_12.AutoSize = True
        Me.chkPerm2_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_12.Location = New System.Drawing.Point(550, 15)
        Me.chkPerm2_12.Name = "chkPerm2_12"
        Me.chkPerm2_12.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm2_12.TabIndex = 10
        Me.chkPerm2_12.Text = "2-12"
        Me.chkPerm2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_12.UseVisualStyleBackColor = False
        '
        'chkPerm2_11
        '
        Me.chkPerm2_11.AutoSize = True
        Me.chkPerm2_11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_11.Location = New System.Drawing.Point(500, 15)
        Me.chkPerm2_11.Name = "chkPerm2_11"
        Me.chkPerm2_11.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm2_11.TabIndex = 9
        Me.chkPerm2_11.Text = "2-11"
        Me.chkPerm2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_11.UseVisualStyleBackColor = False
        '
        'chkPerm2_10
        '
        Me.chkPerm2_10.AutoSize = True
        Me.chkPerm2_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_10.Location = New System.Drawing.Point(450, 15)
        Me.chkPerm2_10.Name = "chkPerm2_10"
        Me.chkPerm2_10.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm2_10.TabIndex = 8
        Me.chkPerm2_10.Text = "2-10"
        Me.chkPerm2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_10.UseVisualStyleBackColor = False
        '
        'chkPerm2_9
        '
        Me.chkPerm2_9.AutoSize = True
        Me.chkPerm2_9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_9.Location = New System.Drawing.Point(400, 15)
        Me.chkPerm2_9.Name = "chkPerm2_9"
        Me.chkPerm2_9.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm2_9.TabIndex = 7
        Me.chkPerm2_9.Text = "2-9"
        Me.chkPerm2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_9.UseVisualStyleBackColor = False
        '
        'chkPerm2_8
        '
        Me.chkPerm2_8.AutoSize = True
        Me.chkPerm2_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_8.Location = New System.Drawing.Point(350, 15)
        Me.chkPerm2_8.Name = "chkPerm2_8"
        Me.chkPerm2_8.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm2_8.TabIndex = 6
        Me.chkPerm2_8.Text = "2-8"
        Me.chkPerm2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_8.UseVisualStyleBackColor = False
        '
        'chkPerm2_7
        '
        Me.chkPerm2_7.AutoSize = True
        Me.chkPerm2_7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_7.Location = New System.Drawing.Point(300, 15)
        Me.chkPerm2_7.Name = "chkPerm2_7"
        Me.chkPerm2_7.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm2_7.TabIndex = 5
        Me.chkPerm2_7.Text = "2-7"
        Me.chkPerm2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_7.UseVisualStyleBackColor = False
        '
        'chkPerm2_6
        '
        Me.chkPerm2_6.AutoSize = True
        Me.chkPerm2_6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_6.Location = New System.Drawing.Point(250, 15)
        Me.chkPerm2_6.Name = "chkPerm2_6"
        Me.chkPerm2_6.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm2_6.TabIndex = 4
        Me.chkPerm2_6.Text = "2-6"
        Me.chkPerm2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_6.UseVisualStyleBackColor = False
        '
        'chkPerm2_5
        '
        Me.chkPerm2_5.AutoSize = True
        Me.chkPerm2_5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_5.Location = New System.Drawing.Point(200, 15)
        Me.chkPerm2_5.Name = "chkPerm2_5"
        Me.chkPerm2_5.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm2_5.TabIndex = 3
        Me.chkPerm2_5.Text = "2-5"
        Me.chkPerm2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_5.UseVisualStyleBackColor = False
        '
        'chkPerm2_4
        '
        Me.chkPerm2_4.AutoSize = True
        Me.chkPerm2_4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_4.Location = New System.Drawing.Point(150, 15)
        Me.chkPerm2_4.Name = "chkPerm2_4"
        Me.chkPerm2_4.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm2_4.TabIndex = 2
        Me.chkPerm2_4.Text = "2-4"
        Me.chkPerm2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_4.UseVisualStyleBackColor = False
        '
        'chkPerm2_3
        '
        Me.chkPerm2_3.AutoSize = True
        Me.chkPerm2_3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm2_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm2_3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm2_3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm2_3.Location = New System.Drawing.Point(100, 15)
        Me.chkPerm2_3.Name = "chkPerm2_3"
        Me.chkPerm2_3.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm2_3.TabIndex = 1
        Me.chkPerm2_3.Text = "2-3"
        Me.chkPerm2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm2_3.UseVisualStyleBackColor = False
        '
        'grpPremsCh1
        '
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_16)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_15)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_14)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_13)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_12)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_11)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_10)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_9)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_8)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_7)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_6)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_5)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_4)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_3)
        Me.grpPremsCh1.Controls.Add(Me.chkPerm1_2)
        Me.grpPremsCh1.Location = New System.Drawing.Point(20, 21)
        Me.grpPremsCh1.Name = "grpPremsCh1"
        Me.grpPremsCh1.Size = New System.Drawing.Size(818, 40)
        Me.grpPremsCh1.TabIndex = 25
        Me.grpPremsCh1.TabStop = False
        Me.grpPremsCh1.Text = "Channel 1"
        '
        'chkPerm1_16
        '
        Me.chkPerm1_16.AutoSize = True
        Me.chkPerm1_16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_16.Location = New System.Drawing.Point(749, 15)
        Me.chkPerm1_16.Name = "chkPerm1_16"
        Me.chkPerm1_16.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm1_16.TabIndex = 14
        Me.chkPerm1_16.Text = "1-16"
        Me.chkPerm1_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_16.UseVisualStyleBackColor = False
        '
        'chkPerm1_15
        '
        Me.chkPerm1_15.AutoSize = True
        Me.chkPerm1_15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_15.Location = New System.Drawing.Point(699, 15)
        Me.chkPerm1_15.Name = "chkPerm1_15"
        Me.chkPerm1_15.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm1_15.TabIndex = 13
        Me.chkPerm1_15.Text = "1-15"
        Me.chkPerm1_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_15.UseVisualStyleBackColor = False
        '
        'chkPerm1_14
        '
        Me.chkPerm1_14.AutoSize = True
        Me.chkPerm1_14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_14.Location = New System.Drawing.Point(649, 15)
        Me.chkPerm1_14.Name = "chkPerm1_14"
        Me.chkPerm1_14.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm1_14.TabIndex = 12
        Me.chkPerm1_14.Text = "1-14"
        Me.chkPerm1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_14.UseVisualStyleBackColor = False
        '
        'chkPerm1_13
        '
        Me.chkPerm1_13.AutoSize = True
        Me.chkPerm1_13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_13.Location = New System.Drawing.Point(599, 15)
        Me.chkPerm1_13.Name = "chkPerm1_13"
        Me.chkPerm1_13.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm1_13.TabIndex = 11
        Me.chkPerm1_13.Text = "1-13"
        Me.chkPerm1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_13.UseVisualStyleBackColor = False
        '
        'chkPerm1_12
        '
        Me.chkPerm1_12.AutoSize = True
        Me.chkPerm1_12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_12.Location = New System.Drawing.Point(549, 15)
        Me.chkPerm1_12.Name = "chkPerm1_12"
        Me.chkPerm1_12.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm1_12.TabIndex = 10
        Me.chkPerm1_12.Text = "1-12"
        Me.chkPerm1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_12.UseVisualStyleBackColor = False
        '
        'chkPerm1_11
        '
        Me.chkPerm1_11.AutoSize = True
        Me.chkPerm1_11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_11.Location = New System.Drawing.Point(499, 15)
        Me.chkPerm1_11.Name = "chkPerm1_11"
        Me.chkPerm1_11.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm1_11.TabIndex = 9
        Me.chkPerm1_11.Text = "1-11"
        Me.chkPerm1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_11.UseVisualStyleBackColor = False
        '
        'chkPerm1_10
        '
        Me.chkPerm1_10.AutoSize = True
        Me.chkPerm1_10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_10.Location = New System.Drawing.Point(449, 15)
        Me.chkPerm1_10.Name = "chkPerm1_10"
        Me.chkPerm1_10.Size = New System.Drawing.Size(45, 17)
        Me.chkPerm1_10.TabIndex = 8
        Me.chkPerm1_10.Text = "1-10"
        Me.chkPerm1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_10.UseVisualStyleBackColor = False
        '
        'chkPerm1_9
        '
        Me.chkPerm1_9.AutoSize = True
        Me.chkPerm1_9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_9.Location = New System.Drawing.Point(399, 15)
        Me.chkPerm1_9.Name = "chkPerm1_9"
        Me.chkPerm1_9.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm1_9.TabIndex = 7
        Me.chkPerm1_9.Text = "1-9"
        Me.chkPerm1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_9.UseVisualStyleBackColor = False
        '
        'chkPerm1_8
        '
        Me.chkPerm1_8.AutoSize = True
        Me.chkPerm1_8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_8.Location = New System.Drawing.Point(349, 15)
        Me.chkPerm1_8.Name = "chkPerm1_8"
        Me.chkPerm1_8.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm1_8.TabIndex = 6
        Me.chkPerm1_8.Text = "1-8"
        Me.chkPerm1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_8.UseVisualStyleBackColor = False
        '
        'chkPerm1_7
        '
        Me.chkPerm1_7.AutoSize = True
        Me.chkPerm1_7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_7.Location = New System.Drawing.Point(299, 15)
        Me.chkPerm1_7.Name = "chkPerm1_7"
        Me.chkPerm1_7.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm1_7.TabIndex = 5
        Me.chkPerm1_7.Text = "1-7"
        Me.chkPerm1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_7.UseVisualStyleBackColor = False
        '
        'chkPerm1_6
        '
        Me.chkPerm1_6.AutoSize = True
        Me.chkPerm1_6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_6.Location = New System.Drawing.Point(249, 15)
        Me.chkPerm1_6.Name = "chkPerm1_6"
        Me.chkPerm1_6.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm1_6.TabIndex = 4
        Me.chkPerm1_6.Text = "1-6"
        Me.chkPerm1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_6.UseVisualStyleBackColor = False
        '
        'chkPerm1_5
        '
        Me.chkPerm1_5.AutoSize = True
        Me.chkPerm1_5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_5.Location = New System.Drawing.Point(199, 15)
        Me.chkPerm1_5.Name = "chkPerm1_5"
        Me.chkPerm1_5.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm1_5.TabIndex = 3
        Me.chkPerm1_5.Text = "1-5"
        Me.chkPerm1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_5.UseVisualStyleBackColor = False
        '
        'chkPerm1_4
        '
        Me.chkPerm1_4.AutoSize = True
        Me.chkPerm1_4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_4.Location = New System.Drawing.Point(149, 15)
        Me.chkPerm1_4.Name = "chkPerm1_4"
        Me.chkPerm1_4.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm1_4.TabIndex = 2
        Me.chkPerm1_4.Text = "1-4"
        Me.chkPerm1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_4.UseVisualStyleBackColor = False
        '
        'chkPerm1_3
        '
        Me.chkPerm1_3.AutoSize = True
        Me.chkPerm1_3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_3.Location = New System.Drawing.Point(99, 15)
        Me.chkPerm1_3.Name = "chkPerm1_3"
        Me.chkPerm1_3.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm1_3.TabIndex = 1
        Me.chkPerm1_3.Text = "1-3"
        Me.chkPerm1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_3.UseVisualStyleBackColor = False
        '
        'chkPerm1_2
        '
        Me.chkPerm1_2.AutoSize = True
        Me.chkPerm1_2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.chkPerm1_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPerm1_2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chkPerm1_2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkPerm1_2.Location = New System.Drawing.Point(50, 15)
        Me.chkPerm1_2.Name = "chkPerm1_2"
        Me.chkPerm1_2.Size = New System.Drawing.Size(39, 17)
        Me.chkPerm1_2.TabIndex = 0
        Me.chkPerm1_2.Text = "1-2"
        Me.chkPerm1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPerm1_2.UseVisualStyleBackColor = False
        '
        'frmMmuPerms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(859, 677)
        Me.Controls.Add(Me.grpPremsCh14)
        Me.Controls.Add(Me.grpPremsCh13)
        Me.Controls.Add(Me.grpPremsCh12)
        Me.Controls.Add(Me.grpPremsCh11)
        Me.Controls.Add(Me.grpPremsCh10)
        Me.Controls.Add(Me.grpPremsCh9)
        Me.Controls.Add(Me.grpPremsCh8)
        Me.Controls.Add(Me.grpPremsCh7)
        Me.Controls.Add(Me.grpPremsCh6)
        Me.Controls.Add(Me.grpPremsCh5)
        Me.Controls.Add(Me.grpPremsCh4)
        Me.Controls.Add(Me.grpPremsCh3)
        Me.Controls.Add(Me.grpPremsCh2)
        Me.Controls.Add(Me.grpPremsCh1)
        Me.Controls.Add(Me.btnClearAll)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.grpPremsCh15)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMmuPerms"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "MMU2 Permissives"
        Me.grpPremsCh15.ResumeLayout(False)
        Me.grpPremsCh15.PerformLayout()
        Me.grpPremsCh14.ResumeLayout(False)
        Me.grpPremsCh14.PerformLayout()
        Me.grpPremsCh13.ResumeLayout(False)
        Me.grpPremsCh13.PerformLayout()
        Me.grpPremsCh12.ResumeLayout(False)
        Me.grpPremsCh12.PerformLayout()
        Me.grpPremsCh11.ResumeLayout(False)
        Me.grpPremsCh11.PerformLayout()
        Me.grpPremsCh10.ResumeLayout(False)
        Me.grpPremsCh10.PerformLayout()
        Me.grpPremsCh9.ResumeLayout(False)
        Me.grpPremsCh9.PerformLayout()
        Me.grpPremsCh8.ResumeLayout(False)
        Me.grpPremsCh8.PerformLayout()
        Me.grpPremsCh7.ResumeLayout(False)
        Me.grpPremsCh7.PerformLayout()
        Me.grpPremsCh6.ResumeLayout(False)
        Me.grpPremsCh6.PerformLayout()
        Me.grpPremsCh5.ResumeLayout(False)
        Me.grpPremsCh5.PerformLayout()
        Me.grpPremsCh4.ResumeLayout(False)
        Me.grpPremsCh4.PerformLayout()
        Me.grpPremsCh3.ResumeLayout(False)
        Me.grpPremsCh3.PerformLayout()
        Me.grpPremsCh2.ResumeLayout(False)
        Me.grpPremsCh2.PerformLayout()
        Me.grpPremsCh1.ResumeLayout(False)
        Me.grpPremsCh1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
