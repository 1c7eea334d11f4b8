Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Me.txtSIU2_37.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_37.TabIndex = 99
        Me.txtSIU2_37.Text = "<Name>"
        '
        'chkSIU2_36
        '
        Me.chkSIU2_36.AutoSize = True
        Me.chkSIU2_36.Location = New System.Drawing.Point(605, 74)
        Me.chkSIU2_36.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_36.Name = "chkSIU2_36"
        Me.chkSIU2_36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_36.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_36.TabIndex = 98
        Me.chkSIU2_36.Text = "IO 36"
        Me.chkSIU2_36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_36.UseVisualStyleBackColor = True
        '
        'chkSIU2_35
        '
        Me.chkSIU2_35.AutoSize = True
        Me.chkSIU2_35.Location = New System.Drawing.Point(605, 55)
        Me.chkSIU2_35.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_35.Name = "chkSIU2_35"
        Me.chkSIU2_35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_35.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_35.TabIndex = 97
        Me.chkSIU2_35.Text = "IO 35"
        Me.chkSIU2_35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_35.UseVisualStyleBackColor = True
        '
        'txtSIU2_36
        '
        Me.txtSIU2_36.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_36.Location = New System.Drawing.Point(530, 72)
        Me.txtSIU2_36.MaxLength = 10
        Me.txtSIU2_36.Multiline = True
        Me.txtSIU2_36.Name = "txtSIU2_36"
        Me.txtSIU2_36.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_36.TabIndex = 96
        Me.txtSIU2_36.Text = "<Name>"
        '
        'txtSIU2_35
        '
        Me.txtSIU2_35.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_35.Location = New System.Drawing.Point(530, 53)
        Me.txtSIU2_35.MaxLength = 10
        Me.txtSIU2_35.Multiline = True
        Me.txtSIU2_35.Name = "txtSIU2_35"
        Me.txtSIU2_35.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_35.TabIndex = 95
        Me.txtSIU2_35.Text = "<Name>"
        '
        'chkSIU2_34
        '
        Me.chkSIU2_34.AutoSize = True
        Me.chkSIU2_34.Location = New System.Drawing.Point(605, 36)
        Me.chkSIU2_34.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_34.Name = "chkSIU2_34"
        Me.chkSIU2_34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_34.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_34.TabIndex = 94
        Me.chkSIU2_34.Text = "IO 34"
        Me.chkSIU2_34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_34.UseVisualStyleBackColor = True
        '
        'chkSIU2_33
        '
        Me.chkSIU2_33.AutoSize = True
        Me.chkSIU2_33.Location = New System.Drawing.Point(605, 17)
        Me.chkSIU2_33.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_33.Name = "chkSIU2_33"
        Me.chkSIU2_33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_33.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_33.TabIndex = 93
        Me.chkSIU2_33.Text = "IO 33"
        Me.chkSIU2_33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_33.UseVisualStyleBackColor = True
        '
        'chkSIU2_32
        '
        Me.chkSIU2_32.AutoSize = True
        Me.chkSIU2_32.Location = New System.Drawing.Point(430, 206)
        Me.chkSIU2_32.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_32.Name = "chkSIU2_32"
        Me.chkSIU2_32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_32.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_32.TabIndex = 92
        Me.chkSIU2_32.Text = "IO 32"
        Me.chkSIU2_32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_32.UseVisualStyleBackColor = True
        '
        'txtSIU2_34
        '
        Me.txtSIU2_34.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_34.Location = New System.Drawing.Point(530, 34)
        Me.txtSIU2_34.MaxLength = 10
        Me.txtSIU2_34.Multiline = True
        Me.txtSIU2_34.Name = "txtSIU2_34"
        Me.txtSIU2_34.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_34.TabIndex = 91
        Me.txtSIU2_34.Text = "<Name>"
        '
        'txtSIU2_33
        '
        Me.txtSIU2_33.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_33.Location = New System.Drawing.Point(530, 15)
        Me.txtSIU2_33.MaxLength = 10
        Me.txtSIU2_33.Multiline = True
        Me.txtSIU2_33.Name = "txtSIU2_33"
        Me.txtSIU2_33.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_33.TabIndex = 90
        Me.txtSIU2_33.Text = "<Name>"
        '
        'txtSIU2_32
        '
        Me.txtSIU2_32.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_32.Location = New System.Drawing.Point(355, 205)
        Me.txtSIU2_32.MaxLength = 10
        Me.txtSIU2_32.Multiline = True
        Me.txtSIU2_32.Name = "txtSIU2_32"
        Me.txtSIU2_32.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_32.TabIndex = 89
        Me.txtSIU2_32.Text = "<Name>"
        '
        'chkSIU2_31
        '
        Me.chkSIU2_31.AutoSize = True
        Me.chkSIU2_31.Location = New System.Drawing.Point(430, 188)
        Me.chkSIU2_31.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_31.Name = "chkSIU2_31"
        Me.chkSIU2_31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_31.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_31.TabIndex = 88
        Me.chkSIU2_31.Text = "IO 31"
        Me.chkSIU2_31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_31.UseVisualStyleBackColor = True
        '
        'chkSIU2_30
        '
        Me.chkSIU2_30.AutoSize = True
        Me.chkSIU2_30.Location = New System.Drawing.Point(430, 169)
        Me.chkSIU2_30.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_30.Name = "chkSIU2_30"
        Me.chkSIU2_30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_30.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_30.TabIndex = 87
        Me.chkSIU2_30.Text = "IO 30"
        Me.chkSIU2_30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_30.UseVisualStyleBackColor = True
        '
        'txtSIU2_31
        '
        Me.txtSIU2_31.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_31.Location = New System.Drawing.Point(355, 186)
        Me.txtSIU2_31.MaxLength = 10
        Me.txtSIU2_31.Multiline = True
        Me.txtSIU2_31.Name = "txtSIU2_31"
        Me.txtSIU2_31.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_31.TabIndex = 86
        Me.txtSIU2_31.Text = "<Name>"
        '
        'chkSIU2_29
        '
        Me.chkSIU2_29.AutoSize = True
        Me.chkSIU2_29.Location = New System.Drawing.Point(430, 150)
        Me.chkSIU2_29.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_29.Name = "chkSIU2_29"
        Me.chkSIU2_29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_29.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_29.TabIndex = 84
        Me.chkSIU2_29.Text = "IO 29"
        Me.chkSIU2_29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_29.UseVisualStyleBackColor = True
        '
        'chkSIU2_28
        '
        Me.chkSIU2_28.AutoSize = True
        Me.chkSIU2_28.Location = New System.Drawing.Point(430, 131)
        Me.chkSIU2_28.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_28.Name = "chkSIU2_28"
        Me.chkSIU2_28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_28.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_28.TabIndex = 83
        Me.chkSIU2_28.Text = "IO 28"
        Me.chkSIU2_28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_28.UseVisualStyleBackColor = True
        '
        'chkSIU2_27
        '
        Me.chkSIU2_27.AutoSize = True
        Me.chkSIU2_27.Location = New System.Drawing.Point(430, 112)
        Me.chkSIU2_27.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_27.Name = "chkSIU2_27"
        Me.chkSIU2_27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_27.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_27.TabIndex = 82
        Me.chkSIU2_27.Text = "IO 27"
        Me.chkSIU2_27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_27.UseVisualStyleBackColor = True
        '
        'txtSIU2_29
        '
        Me.txtSIU2_29.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_29.Location = New System.Drawing.Point(355, 148)
        Me.txtSIU2_29.MaxLength = 10
        Me.txtSIU2_29.Multiline = True
        Me.txtSIU2_29.Name = "txtSIU2_29"
        Me.txtSIU2_29.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_29.TabIndex = 81
        Me.txtSIU2_29.Text = "<Name>"
        '
        'txtSIU2_27
        '
        Me.txtSIU2_27.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_27.Location = New System.Drawing.Point(355, 110)
        Me.txtSIU2_27.MaxLength = 10
        Me.txtSIU2_27.Multiline = True
        Me.txtSIU2_27.Name = "txtSIU2_27"
        Me.txtSIU2_27.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_27.TabIndex = 79
        Me.txtSIU2_27.Text = "<Name>"
        '
        'chkSIU2_26
        '
        Me.chkSIU2_26.AutoSize = True
        Me.chkSIU2_26.Location = New System.Drawing.Point(430, 93)
        Me.chkSIU2_26.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_26.Name = "chkSIU2_26"
        Me.chkSIU2_26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_26.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_26.TabIndex = 78
        Me.chkSIU2_26.Text = "IO 26"
        Me.chkSIU2_26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_26.UseVisualStyleBackColor = True
        '
        'chkSIU2_25
        '
        Me.chkSIU2_25.AutoSize = True
        Me.chkSIU2_25.Location = New System.Drawing.Point(430, 74)
        Me.chkSIU2_25.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_25.Name = "chkSIU2_25"
        Me.chkSIU2_25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_25.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_25.TabIndex = 77
        Me.chkSIU2_25.Text = "IO 25"
        Me.chkSIU2_25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_25.UseVisualStyleBackColor = True
        '
        'txtSIU2_25
        '
        Me.txtSIU2_25.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_25.Location = New System.Drawing.Point(355, 72)
        Me.txtSIU2_25.MaxLength = 10
        Me.txtSIU2_25.Multiline = True
        Me.txtSIU2_25.Name = "txtSIU2_25"
        Me.txtSIU2_25.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_25.TabIndex = 75
        Me.txtSIU2_25.Text = "<Name>"
        '
        'chkSIU2_24
        '
        Me.chkSIU2_24.AutoSize = True
        Me.chkSIU2_24.Location = New System.Drawing.Point(430, 55)
        Me.chkSIU2_24.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_24.Name = "chkSIU2_24"
        Me.chkSIU2_24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_24.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_24.TabIndex = 74
        Me.chkSIU2_24.Text = "IO 24"
        Me.chkSIU2_24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_24.UseVisualStyleBackColor = True
        '
        'chkSIU2_23
        '
        Me.chkSIU2_23.AutoSize = True
        Me.chkSIU2_23.Location = New System.Drawing.Point(430, 36)
        Me.chkSIU2_23.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_23.Name = "chkSIU2_23"
        Me.chkSIU2_23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_23.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_23.TabIndex = 73
        Me.chkSIU2_23.Text = "IO 23"
        Me.chkSIU2_23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_23.UseVisualStyleBackColor = True
        '
        'chkSIU2_22
        '
        Me.chkSIU2_22.AutoSize = True
        Me.chkSIU2_22.Location = New System.Drawing.Point(430, 17)
        Me.chkSIU2_22.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_22.Name = "chkSIU2_22"
        Me.chkSIU2_22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_22.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_22.TabIndex = 72
        Me.chkSIU2_22.Text = "IO 22"
        Me.chkSIU2_22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_22.UseVisualStyleBackColor = True
        '
        'txtSIU2_24
        '
        Me.txtSIU2_24.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_24.Location = New System.Drawing.Point(355, 53)
        Me.txtSIU2_24.MaxLength = 10
        Me.txtSIU2_24.Multiline = True
        Me.txtSIU2_24.Name = "txtSIU2_24"
        Me.txtSIU2_24.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_24.TabIndex = 71
        Me.txtSIU2_24.Text = "<Name>"
        '
        'txtSIU2_23
        '
        Me.txtSIU2_23.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_23.Location = New System.Drawing.Point(355, 34)
        Me.txtSIU2_23.MaxLength = 10
        Me.txtSIU2_23.Multiline = True
        Me.txtSIU2_23.Name = "txtSIU2_23"
        Me.txtSIU2_23.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_23.TabIndex = 70
        Me.txtSIU2_23.Text = "<Name>"
        '
        'txtSIU2_22
        '
        Me.txtSIU2_22.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_22.Location = New System.Drawing.Point(355, 15)
        Me.txtSIU2_22.MaxLength = 10
        Me.txtSIU2_22.Multiline = True
        Me.txtSIU2_22.Name = "txtSIU2_22"
        Me.txtSIU2_22.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_22.TabIndex = 69
        Me.txtSIU2_22.Text = "<Name>"
        '
        'chkSIU2_21
        '
        Me.chkSIU2_21.AutoSize = True
        Me.chkSIU2_21.Location = New System.Drawing.Point(256, 206)
        Me.chkSIU2_21.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_21.Name = "chkSIU2_21"
        Me.chkSIU2_21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_21.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_21.TabIndex = 68
        Me.chkSIU2_21.Text = "IO 21"
        Me.chkSIU2_21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_21.UseVisualStyleBackColor = True
        '
        'chkSIU2_20
        '
        Me.chkSIU2_20.AutoSize = True
        Me.chkSIU2_20.Location = New System.Drawing.Point(256, 188)
        Me.chkSIU2_20.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_20.Name = "chkSIU2_20"
        Me.chkSIU2_20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_20.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_20.TabIndex = 67
        Me.chkSIU2_20.Text = "IO 20"
        Me.chkSIU2_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_20.UseVisualStyleBackColor = True
        '
        'txtSIU2_21
        '
        Me.txtSIU2_21.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_21.Location = New System.Drawing.Point(180, 205)
        Me.txtSIU2_21.MaxLength = 10
        Me.txtSIU2_21.Multiline = True
        Me.txtSIU2_21.Name = "txtSIU2_21"
        Me.txtSIU2_21.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_21.TabIndex = 66
        Me.txtSIU2_21.Text = "<Name>"
        '
        'txtSIU2_20
        '
        Me.txtSIU2_20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_20.Location = New System.Drawing.Point(180, 186)
        Me.txtSIU2_20.MaxLength = 10
        Me.txtSIU2_20.Multiline = True
        Me.txtSIU2_20.Name = "txtSIU2_20"
        Me.txtSIU2_20.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_20.TabIndex = 65
        Me.txtSIU2_20.Text = "<Name>"
        '
        'chkSIU2_19
        '
        Me.chkSIU2_19.AutoSize = True
        Me.chkSIU2_19.Location = New System.Drawing.Point(256, 169)
        Me.chkSIU2_19.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_19.Name = "chkSIU2_19"
        Me.chkSIU2_19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_19.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_19.TabIndex = 64
        Me.chkSIU2_19.Text = "IO 19"
        Me.chkSIU2_19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_19.UseVisualStyleBackColor = True
        '
        'chkSIU2_18
        '
        Me.chkSIU2_18.AutoSize = True
        Me.chkSIU2_18.Location = New System.Drawing.Point(256, 150)
        Me.chkSIU2_18.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_18.Name = "chkSIU2_18"
        Me.chkSIU2_18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_18.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_18.TabIndex = 63
        Me.chkSIU2_18.Text = "IO 18"
        Me.chkSIU2_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_18.UseVisualStyleBackColor = True
        '
        'chkSIU2_17
        '
        Me.chkSIU2_17.AutoSize = True
        Me.chkSIU2_17.Location = New System.Drawing.Point(256, 131)
        Me.chkSIU2_17.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_17.Name = "chkSIU2_17"
        Me.chkSIU2_17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_17.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_17.TabIndex = 62
        Me.chkSIU2_17.Text = "IO 17"
        Me.chkSIU2_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_17.UseVisualStyleBackColor = True
        '
        'txtSIU2_19
        '
        Me.txtSIU2_19.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_19.Location = New System.Drawing.Point(180, 167)
        Me.txtSIU2_19.MaxLength = 10
        Me.txtSIU2_19.Multiline = True
        Me.txtSIU2_19.Name = "txtSIU2_19"
        Me.txtSIU2_19.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_19.TabIndex = 61
        Me.txtSIU2_19.Text = "<Name>"
        '
        'txtSIU2_18
        '
        Me.txtSIU2_18.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_18.Location = New System.Drawing.Point(180, 148)
        Me.txtSIU2_18.MaxLength = 10
        Me.txtSIU2_18.Multiline = True
        Me.txtSIU2_18.Name = "txtSIU2_18"
        Me.txtSIU2_18.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_18.TabIndex = 60
        Me.txtSIU2_18.Text = "<Name>"
        '
        'txtSIU2_17
        '
        Me.txtSIU2_17.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_17.Location = New System.Drawing.Point(180, 129)
        Me.txtSIU2_17.MaxLength = 10
        Me.txtSIU2_17.Multiline = True
        Me.txtSIU2_17.Name = "txtSIU2_17"
        Me.txtSIU2_17.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_17.TabIndex = 59
        Me.txtSIU2_17.Text = "<Name>"
        '
        'chkSIU2_16
        '
        Me.chkSIU2_16.AutoSize = True
        Me.chkSIU2_16.Location = New System.Drawing.Point(256, 112)
        Me.chkSIU2_16.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_16.Name = "chkSIU2_16"
        Me.chkSIU2_16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_16.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_16.TabIndex = 58
        Me.chkSIU2_16.Text = "IO 16"
        Me.chkSIU2_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_16.UseVisualStyleBackColor = True
        '
        'chkSIU2_15
        '
        Me.chkSIU2_15.AutoSize = True
        Me.chkSIU2_15.Location = New System.Drawing.Point(256, 93)
        Me.chkSIU2_15.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_15.Name = "chkSIU2_15"
        Me.chkSIU2_15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_15.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_15.TabIndex = 57
        Me.chkSIU2_15.Text = "IO 15"
        Me.chkSIU2_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_15.UseVisualStyleBackColor = True
        '
        'txtSIU2_16
        '
        Me.txtSIU2_16.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_16.Location = New System.Drawing.Point(180, 110)
        Me.txtSIU2_16.MaxLength = 10
        Me.txtSIU2_16.Multiline = True
        Me.txtSIU2_16.Name = "txtSIU2_16"
        Me.txtSIU2_16.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_16.TabIndex = 56
        Me.txtSIU2_16.Text = "<Name>"
        '
        'txtSIU2_15
        '
        Me.txtSIU2_15.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_15.Location = New System.Drawing.Point(180, 91)
        Me.txtSIU2_15.MaxLength = 10
        Me.txtSIU2_15.Multiline = True
        Me.txtSIU2_15.Name = "txtSIU2_15"
        Me.txtSIU2_15.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_15.TabIndex = 55
        Me.txtSIU2_15.Text = "<Name>"
        '
        'chkSIU2_14
        '
        Me.chkSIU2_14.AutoSize = True
        Me.chkSIU2_14.Location = New System.Drawing.Point(256, 74)
        Me.chkSIU2_14.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_14.Name = "chkSIU2_14"
        Me.chkSIU2_14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_14.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_14.TabIndex = 54
        Me.chkSIU2_14.Text = "IO 14"
        Me.chkSIU2_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_14.UseVisualStyleBackColor = True
        '
        'chkSIU2_13
        '
        Me.chkSIU2_13.AutoSize = True
        Me.chkSIU2_13.Location = New System.Drawing.Point(256, 55)
        Me.chkSIU2_13.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_13.Name = "chkSIU2_13"
        Me.chkSIU2_13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_13.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_13.TabIndex = 53
        Me.chkSIU2_13.Text = "IO 13"
        Me.chkSIU2_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_13.UseVisualStyleBackColor = True
        '
        'chkSIU2_12
        '
        Me.chkSIU2_12.AutoSize = True
        Me.chkSIU2_12.Location = New System.Drawing.Point(256, 36)
        Me.chkSIU2_12.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_12.Name = "chkSIU2_12"
        Me.chkSIU2_12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_12.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_12.TabIndex = 52
        Me.chkSIU2_12.Text = "IO 12"
        Me.chkSIU2_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_12.UseVisualStyleBackColor = True
        '
        'txtSIU2_14
        '
        Me.txtSIU2_14.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_14.Location = New System.Drawing.Point(180, 72)
        Me.txtSIU2_14.MaxLength = 10
        Me.txtSIU2_14.Multiline = True
        Me.txtSIU2_14.Name = "txtSIU2_14"
        Me.txtSIU2_14.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_14.TabIndex = 51
        Me.txtSIU2_14.Text = "<Name>"
        '
        'txtSIU2_13
        '
        Me.txtSIU2_13.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_13.Location = New System.Drawing.Point(180, 53)
        Me.txtSIU2_13.MaxLength = 10
        Me.txtSIU2_13.Multiline = True
        Me.txtSIU2_13.Name = "txtSIU2_13"
        Me.txtSIU2_13.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_13.TabIndex = 50
        Me.txtSIU2_13.Text = "<Name>"
        '
        'txtSIU2_12
        '
        Me.txtSIU2_12.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_12.Location = New System.Drawing.Point(180, 34)
        Me.txtSIU2_12.MaxLength = 10
        Me.txtSIU2_12.Multiline = True
        Me.txtSIU2_12.Name = "txtSIU2_12"
        Me.txtSIU2_12.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_12.TabIndex = 49
        Me.txtSIU2_12.Text = "<Name>"
        '
        'chkSIU2_11
        '
        Me.chkSIU2_11.AutoSize = True
        Me.chkSIU2_11.Location = New System.Drawing.Point(256, 17)
        Me.chkSIU2_11.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_11.Name = "chkSIU2_11"
        Me.chkSIU2_11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_11.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_11.TabIndex = 48
        Me.chkSIU2_11.Text = "IO 11"
        Me.chkSIU2_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_11.UseVisualStyleBackColor = True
        '
        'chkSIU2_10
        '
        Me.chkSIU2_10.AutoSize = True
        Me.chkSIU2_10.Location = New System.Drawing.Point(80, 206)
        Me.chkSIU2_10.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_10.Name = "chkSIU2_10"
        Me.chkSIU2_10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_10.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_10.TabIndex = 47
        Me.chkSIU2_10.Text = "IO 10"
        Me.chkSIU2_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_10.UseVisualStyleBackColor = True
        '
        'txtSIU2_11
        '
        Me.txtSIU2_11.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_11.Location = New System.Drawing.Point(180, 15)
        Me.txtSIU2_11.MaxLength = 10
        Me.txtSIU2_11.Multiline = True
        Me.txtSIU2_11.Name = "txtSIU2_11"
        Me.txtSIU2_11.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_11.TabIndex = 46
        Me.txtSIU2_11.Text = "<Name>"
        '
        'txtSIU2_10
        '
        Me.txtSIU2_10.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_10.Location = New System.Drawing.Point(5, 205)
        Me.txtSIU2_10.MaxLength = 10
        Me.txtSIU2_10.Multiline = True
        Me.txtSIU2_10.Name = "txtSIU2_10"
        Me.txtSIU2_10.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_10.TabIndex = 45
        Me.txtSIU2_10.Text = "<Name>"
        '
        'chkSIU2_9
        '
        Me.chkSIU2_9.AutoSize = True
        Me.chkSIU2_9.Location = New System.Drawing.Point(80, 188)
        Me.chkSIU2_9.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_9.Name = "chkSIU2_9"
        Me.chkSIU2_9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_9.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_9.TabIndex = 44
        Me.chkSIU2_9.Text = "IO 9"
        Me.chkSIU2_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_9.UseVisualStyleBackColor = True
        '
        'chkSIU2_8
        '
        Me.chkSIU2_8.AutoSize = True
        Me.chkSIU2_8.Location = New System.Drawing.Point(80, 169)
        Me.chkSIU2_8.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_8.Name = "chkSIU2_8"
        Me.chkSIU2_8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_8.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_8.TabIndex = 43
        Me.chkSIU2_8.Text = "IO 8"
        Me.chkSIU2_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_8.UseVisualStyleBackColor = True
        '
        'chkSIU2_7
        '
        Me.chkSIU2_7.AutoSize = True
        Me.chkSIU2_7.Location = New System.Drawing.Point(80, 150)
        Me.chkSIU2_7.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_7.Name = "chkSIU2_7"
        Me.chkSIU2_7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_7.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_7.TabIndex = 42
        Me.chkSIU2_7.Text = "IO 7"
        Me.chkSIU2_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_7.UseVisualStyleBackColor = True
        '
        'txtSIU2_9
        '
        Me.txtSIU2_9.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_9.Location = New System.Drawing.Point(5, 186)
        Me.txtSIU2_9.MaxLength = 10
        Me.txtSIU2_9.Multiline = True
        Me.txtSIU2_9.Name = "txtSIU2_9"
        Me.txtSIU2_9.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_9.TabIndex = 41
        Me.txtSIU2_9.Text = "<Name>"
        '
        'txtSIU2_8
        '
        Me.txtSIU2_8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_8.Location = New System.Drawing.Point(5, 167)
        Me.txtSIU2_8.MaxLength = 10
        Me.txtSIU2_8.Multiline = True
        Me.txtSIU2_8.Name = "txtSIU2_8"
        Me.txtSIU2_8.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_8.TabIndex = 40
        Me.txtSIU2_8.Text = "<Name>"
        '
        'txtSIU2_7
        '
        Me.txtSIU2_7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_7.Location = New System.Drawing.Point(5, 148)
        Me.txtSIU2_7.MaxLength = 10
        Me.txtSIU2_7.Multiline = True
        Me.txtSIU2_7.Name = "txtSIU2_7"
        Me.txtSIU2_7.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_7.TabIndex = 39
        Me.txtSIU2_7.Text = "<Name>"
        '
        'chkSIU2_6
        '
        Me.chkSIU2_6.AutoSize = True
        Me.chkSIU2_6.Location = New System.Drawing.Point(80, 131)
        Me.chkSIU2_6.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_6.Name = "chkSIU2_6"
        Me.chkSIU2_6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_6.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_6.TabIndex = 38
        Me.chkSIU2_6.Text = "IO 6"
        Me.chkSIU2_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_6.UseVisualStyleBackColor = True
        '
        'chkSIU2_5
        '
        Me.chkSIU2_5.AutoSize = True
        Me.chkSIU2_5.Location = New System.Drawing.Point(80, 112)
        Me.chkSIU2_5.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_5.Name = "chkSIU2_5"
        Me.chkSIU2_5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_5.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_5.TabIndex = 37
        Me.chkSIU2_5.Text = "IO 5"
        Me.chkSIU2_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_5.UseVisualStyleBackColor = True
        '
        'txtSIU2_6
        '
        Me.txtSIU2_6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_6.Location = New System.Drawing.Point(5, 129)
        Me.txtSIU2_6.MaxLength = 10
        Me.txtSIU2_6.Multiline = True
        Me.txtSIU2_6.Name = "txtSIU2_6"
        Me.txtSIU2_6.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_6.TabIndex = 36
        Me.txtSIU2_6.Text = "<Name>"
        '
        'txtSIU2_5
        '
        Me.txtSIU2_5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_5.Location = New System.Drawing.Point(5, 110)
        Me.txtSIU2_5.MaxLength = 10
        Me.txtSIU2_5.Multiline = True
        Me.txtSIU2_5.Name = "txtSIU2_5"
        Me.txtSIU2_5.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_5.TabIndex = 35
        Me.txtSIU2_5.Text = "<Name>"
        '
        'chkSIU2_0
        '
        Me.chkSIU2_0.AutoSize = True
        Me.chkSIU2_0.Location = New System.Drawing.Point(80, 17)
        Me.chkSIU2_0.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_0.Name = "chkSIU2_0"
        Me.chkSIU2_0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_0.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_0.TabIndex = 26
        Me.chkSIU2_0.Text = "IO 0"
        Me.chkSIU2_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_0.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpInputLED2_55, Me.shpInputLED2_54, Me.shpInputLED2_4, Me.shpInputLED2_3, Me.shpInputLED2_2, Me.shpInputLED2_1, Me.shpInputLED2_59, Me.shpInputLED2_58, Me.shpInputLED2_57, Me.shpInputLED2_56, Me.shpInputLED2_49, Me.shpInputLED2_50, Me.shpInputLED2_51, Me.shpInputLED2_52, Me.shpInputLED2_53, Me.shpInputLED2_48, Me.shpInputLED2_47, Me.shpInputLED2_46, Me.shpInputLED2_45, Me.shpInputLED2_44, Me.shpInputLED2_34, Me.shpInputLED2_35, Me.shpInputLED2_36, Me.shpInputLED2_37, Me.shpInputLED2_38, Me.shpInputLED2_39, Me.shpInputLED2_40, Me.shpInputLED2_41, Me.shpInputLED2_42, Me.shpInputLED2_43, Me.shpInputLED2_33, Me.shpInputLED2_32, Me.shpInputLED2_31, Me.shpInputLED2_30, Me.shpInputLED2_29, Me.shpInputLED2_28, Me.shpInputLED2_27, Me.shpInputLED2_26, Me.shpInputLED2_25, Me.shpInputLED2_24, Me.shpInputLED2_23, Me.shpInputLED2_22, Me.shpInputLED2_21, Me.shpInputLED2_20, Me.shpInputLED2_19, Me.shpInputLED2_18, Me.shpInputLED2_17, Me.shpInputLED2_16, Me.shpInputLED2_15, Me.shpInputLED2_14, Me.shpInputLED2_13, Me.shpInputLED2_12, Me.shpInputLED2_11, Me.shpInputLED2_10, Me.shpInputLED2_9, Me.shpInputLED2_8, Me.shpInputLED2_6, Me.shpInputLED2_7, Me.shpInputLED2_5, Me.shpInputLED2_0})
        Me.ShapeContainer2.Size = New System.Drawing.Size(852, 239)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'shpInputLED2_55
        '
        Me.shpInputLED2_55.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_55.Location = New System.Drawing.Point(835, 219)
        Me.shpInputLED2_55.Name = "shpInputLED2_55"
        Me.shpInputLED2_55.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED2_55.Visible = False
        '
        'shpInputLED2_54
        '
        Me.shpInputLED2_54.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_54.Location = New System.Drawing.Point(835, 190)
        Me.shpInputLED2_54.Name = "shpInputLED2_54"
        Me.shpInputLED2_54.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_4
        '
        Me.shpInputLED2_4.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_4.Location = New System.Drawing.Point(135, 76)
        Me.shpInputLED2_4.Name = "shpInputLED2_4"
        Me.shpInputLED2_4.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_3
        '
        Me.shpInputLED2_3.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_3.Location = New System.Drawing.Point(135, 57)
        Me.shpInputLED2_3.Name = "shpInputLED2_3"
        Me.shpInputLED2_3.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_2
        '
        Me.shpInputLED2_2.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_2.Location = New System.Drawing.Point(135, 38)
        Me.shpInputLED2_2.Name = "shpInputLED2_2"
        Me.shpInputLED2_2.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_1
        '
        Me.shpInputLED2_1.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_1.Location = New System.Drawing.Point(135, 19)
        Me.shpInputLED2_1.Name = "shpInputLED2_1"
        Me.shpInputLED2_1.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_59
        '
        Me.shpInputLED2_59.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_59.Location = New System.Drawing.Point(661, 219)
        Me.shpInputLED2_59.Name = "shpInputLED2_59"
        Me.shpInputLED2_59.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_58
        '
        Me.shpInputLED2_58.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_58.Location = New System.Drawing.Point(487, 219)
        Me.shpInputLED2_58.Name = "shpInputLED2_58"
        Me.shpInputLED2_58.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_57
        '
        Me.shpInputLED2_57.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_57.Location = New System.Drawing.Point(313, 219)
        Me.shpInputLED2_57.Name = "shpInputLED2_57"
        Me.shpInputLED2_57.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_56
        '
        Me.shpInputLED2_56.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_56.Location = New System.Drawing.Point(135, 219)
        Me.shpInputLED2_56.Name = "shpInputLED2_56"
        Me.shpInputLED2_56.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_49
        '
        Me.shpInputLED2_49.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_49.Location = New System.Drawing.Point(835, 95)
        Me.shpInputLED2_49.Name = "shpInputLED2_49"
        Me.shpInputLED2_49.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_50
        '
        Me.shpInputLED2_50.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_50.Location = New System.Drawing.Point(835, 114)
        Me.shpInputLED2_50.Name = "shpInputLED2_50"
        Me.shpInputLED2_50.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_51
        '
        Me.shpInputLED2_51.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_51.Location = New System.Drawing.Point(835, 133)
        Me.shpInputLED2_51.Name = "shpInputLED2_51"
        Me.shpInputLED2_51.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_52
        '
        Me.shpInputLED2_52.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_52.Location = New System.Drawing.Point(835, 152)
        Me.shpInputLED2_52.Name = "shpInputLED2_52"
        Me.shpInputLED2_52.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_53
        '
        Me.shpInputLED2_53.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_53.Location = New System.Drawing.Point(835, 171)
        Me.shpInputLED2_53.Name = "shpInputLED2_53"
        Me.shpInputLED2_53.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_48
        '
        Me.shpInputLED2_48.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_48.Location = New System.Drawing.Point(835, 76)
        Me.shpInputLED2_48.Name = "shpInputLED2_48"
        Me.shpInputLED2_48.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_47
        '
        Me.shpInputLED2_47.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_47.Location = New System.Drawing.Point(835, 57)
        Me.shpInputLED2_47.Name = "shpInputLED2_47"
        Me.shpInputLED2_47.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_46
        '
        Me.shpInputLED2_46.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_46.Location = New System.Drawing.Point(835, 38)
        Me.shpInputLED2_46.Name = "shpInputLED2_46"
        Me.shpInputLED2_46.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_45
        '
        Me.shpInputLED2_45.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_45.Location = New System.Drawing.Point(835, 19)
        Me.shpInputLED2_45.Name = "shpInputLED2_45"
        Me.shpInputLED2_45.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_44
        '
        Me.shpInputLED2_44.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_44.Location = New System.Drawing.Point(835, 0)
        Me.shpInputLED2_44.Name = "shpInputLED2_44"
        Me.shpInputLED2_44.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_34
        '
        Me.shpInputLED2_34.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_34.Location = New System.Drawing.Point(660, 19)
        Me.shpInputLED2_34.Name = "shpInputLED2_34"
        Me.shpInputLED2_34.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_35
        '
        Me.shpInputLED2_35.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_35.Location = New System.Drawing.Point(660, 38)
        Me.shpInputLED2_35.Name = "shpInputLED2_35"
        Me.shpInputLED2_35.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_36
        '
        Me.shpInputLED2_36.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_36.Location = New System.Drawing.Point(660, 57)
        Me.shpInputLED2_36.Name = "shpInputLED2_36"
        Me.shpInputLED2_36.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_37
        '
        Me.shpInputLED2_37.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_37.Location = New System.Drawing.Point(660, 76)
        Me.shpInputLED2_37.Name = "shpInputLED2_37"
        Me.shpInputLED2_37.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_38
        '
        Me.shpInputLED2_38.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_38.Location = New System.Drawing.Point(660, 95)
        Me.shpInputLED2_38.Name = "shpInputLED2_38"
        Me.shpInputLED2_38.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_39
        '
        Me.shpInputLED2_39.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_39.Location = New System.Drawing.Point(660, 114)
        Me.shpInputLED2_39.Name = "shpInputLED2_39"
        Me.shpInputLED2_39.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_40
        '
        Me.shpInputLED2_40.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_40.Location = New System.Drawing.Point(660, 133)
        Me.shpInputLED2_40.Name = "shpInputLED2_40"
        Me.shpInputLED2_40.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_41
        '
        Me.shpInputLED2_41.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_41.Location = New System.Drawing.Point(660, 152)
        Me.shpInputLED2_41.Name = "shpInputLED2_41"
        Me.shpInputLED2_41.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_42
        '
        Me.shpInputLED2_42.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_42.Location = New System.Drawing.Point(660, 171)
        Me.shpInputLED2_42.Name = "shpInputLED2_42"
        Me.shpInputLED2_42.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_43
        '
        Me.shpInputLED2_43.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_43.Location = New System.Drawing.Point(660, 190)
        Me.shpInputLED2_43.Name = "shpInputLED2_43"
        Me.shpInputLED2_43.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_33
        '
        Me.shpInputLED2_33.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_33.Location = New System.Drawing.Point(660, 0)
        Me.shpInputLED2_33.Name = "shpInputLED2_33"
        Me.shpInputLED2_33.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_32
        '
        Me.shpInputLED2_32.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_32.Location = New System.Drawing.Point(485, 190)
        Me.shpInputLED2_32.Name = "shpInputLED2_32"
        Me.shpInputLED2_32.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_31
        '
        Me.shpInputLED2_31.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_31.Location = New System.Drawing.Point(485, 171)
        Me.shpInputLED2_31.Name = "shpInputLED2_31"
        Me.shpInputLED2_31.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_30
        '
        Me.shpInputLED2_30.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_30.Location = New System.Drawing.Point(485, 152)
        Me.shpInputLED2_30.Name = "shpInputLED2_30"
        Me.shpInputLED2_30.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_29
        '
        Me.shpInputLED2_29.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_29.Location = New System.Drawing.Point(485, 133)
        Me.shpInputLED2_29.Name = "shpInputLED2_29"
        Me.shpInputLED2_29.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_28
        '
        Me.shpInputLED2_28.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_28.Location = New System.Drawing.Point(485, 114)
        Me.shpInputLED2_28.Name = "shpInputLED2_28"
        Me.shpInputLED2_28.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_27
        '
        Me.shpInputLED2_27.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_27.Location = New System.Drawing.Point(485, 95)
        Me.shpInputLED2_27.Name = "shpInputLED2_27"
        Me.shpInputLED2_27.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_26
        '
        Me.shpInputLED2_26.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_26.Location = New System.Drawing.Point(485, 76)
        Me.shpInputLED2_26.Name = "shpInputLED2_26"
        Me.shpInputLED2_26.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_25
        '
        Me.shpInputLED2_25.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_25.Location = New System.Drawing.Point(485, 57)
        Me.shpInputLED2_25.Name = "shpInputLED2_25"
        Me.shpInputLED2_25.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_24
        '
        Me.shpInputLED2_24.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_24.Location = New System.Drawing.Point(485, 38)
        Me.shpInputLED2_24.Name = "shpInputLED2_24"
        Me.shpInputLED2_24.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_23
        '
        Me.shpInputLED2_23.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_23.Location = New System.Drawing.Point(485, 19)
        Me.shpInputLED2_23.Name = "shpInputLED2_23"
        Me.shpInputLED2_23.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_22
        '
        Me.shpInputLED2_22.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_22.Location = New System.Drawing.Point(485, 0)
        Me.shpInputLED2_22.Name = "shpInputLED2_22"
        Me.shpInputLED2_22.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_21
        '
        Me.shpInputLED2_21.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_21.Location = New System.Drawing.Point(313, 190)
        Me.shpInputLED2_21.Name = "shpInputLED2_21"
        Me.shpInputLED2_21.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_20
        '
        Me.shpInputLED2_20.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_20.Location = New System.Drawing.Point(313, 171)
        Me.shpInputLED2_20.Name = "shpInputLED2_20"
        Me.shpInputLED2_20.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_19
        '
        Me.shpInputLED2_19.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_19.Location = New System.Drawing.Point(313, 152)
        Me.shpInputLED2_19.Name = "shpInputLED2_19"
        Me.shpInputLED2_19.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_18
        '
        Me.shpInputLED2_18.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_18.Location = New System.Drawing.Point(313, 133)
        Me.shpInputLED2_18.Name = "shpInputLED2_18"
        Me.shpInputLED2_18.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_17
        '
        Me.shpInputLED2_17.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_17.Location = New System.Drawing.Point(313, 114)
        Me.shpInputLED2_17.Name = "shpInputLED2_17"
        Me.shpInputLED2_17.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_16
        '
        Me.shpInputLED2_16.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_16.Location = New System.Drawing.Point(313, 95)
        Me.shpInputLED2_16.Name = "shpInputLED2_16"
        Me.shpInputLED2_16.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_15
        '
        Me.shpInputLED2_15.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_15.Location = New System.Drawing.Point(313, 76)
        Me.shpInputLED2_15.Name = "shpInputLED2_15"
        Me.shpInputLED2_15.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_14
        '
        Me.shpInputLED2_14.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_14.Location = New System.Drawing.Point(313, 57)
        Me.shpInputLED2_14.Name = "shpInputLED2_14"
        Me.shpInputLED2_14.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_13
        '
        Me.shpInputLED2_13.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_13.Location = New System.Drawing.Point(313, 38)
        Me.shpInputLED2_13.Name = "shpInputLED2_13"
        Me.shpInputLED2_13.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_12
        '
        Me.shpInputLED2_12.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_12.Location = New System.Drawing.Point(313, 19)
        Me.shpInputLED2_12.Name = "shpInputLED2_12"
        Me.shpInputLED2_12.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_11
        '
        Me.shpInputLED2_11.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_11.Location = New System.Drawing.Point(313, 0)
        Me.shpInputLED2_11.Name = "shpInputLED2_11"
        Me.shpInputLED2_11.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_10
        '
        Me.shpInputLED2_10.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_10.Location = New System.Drawing.Point(135, 190)
        Me.shpInputLED2_10.Name = "shpInputLED2_10"
        Me.shpInputLED2_10.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_9
        '
        Me.shpInputLED2_9.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_9.Location = New System.Drawing.Point(135, 171)
        Me.shpInputLED2_9.Name = "shpInputLED2_9"
        Me.shpInputLED2_9.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED2_8
        '
        Me.shpInputLED2_8.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_8.Location = New System.Drawing.Point(135, 152)
        Me.shpInputLED2_8.Name = "shpInputLED2_8"
        Me.shpInputLED2_8.Size = New System.Drawing.Size(15, 15)
    End Sub

End Class
