Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'txtSIU1_49
        '
        txtSIU1_49.Size = New System.Drawing.Size(70, 17)
        txtSIU1_49.TabIndex = 121
        txtSIU1_49.Text = "<Name>"
        '
        'txtSIU1_48
        '
        txtSIU1_48.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_48.Location = New System.Drawing.Point(705, 91)
        txtSIU1_48.MaxLength = 10
        txtSIU1_48.Multiline = True
        txtSIU1_48.Name = "txtSIU1_48"
        txtSIU1_48.Size = New System.Drawing.Size(70, 17)
        txtSIU1_48.TabIndex = 120
        txtSIU1_48.Text = "<Name>"
        '
        'txtSIU1_47
        '
        txtSIU1_47.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_47.Location = New System.Drawing.Point(705, 72)
        txtSIU1_47.MaxLength = 10
        txtSIU1_47.Multiline = True
        txtSIU1_47.Name = "txtSIU1_47"
        txtSIU1_47.Size = New System.Drawing.Size(70, 17)
        txtSIU1_47.TabIndex = 119
        txtSIU1_47.Text = "<Name>"
        '
        'chkSIU1_46
        '
        chkSIU1_46.AutoSize = True
        chkSIU1_46.Location = New System.Drawing.Point(780, 55)
        chkSIU1_46.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_46.Name = "chkSIU1_46"
        chkSIU1_46.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_46.Size = New System.Drawing.Size(52, 17)
        chkSIU1_46.TabIndex = 118
        chkSIU1_46.Text = "IO 46"
        chkSIU1_46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_46.UseVisualStyleBackColor = True
        '
        'chkSIU1_45
        '
        chkSIU1_45.AutoSize = True
        chkSIU1_45.Location = New System.Drawing.Point(780, 36)
        chkSIU1_45.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_45.Name = "chkSIU1_45"
        chkSIU1_45.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_45.Size = New System.Drawing.Size(52, 17)
        chkSIU1_45.TabIndex = 117
        chkSIU1_45.Text = "IO 45"
        chkSIU1_45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_45.UseVisualStyleBackColor = True
        '
        'txtSIU1_46
        '
        txtSIU1_46.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_46.Location = New System.Drawing.Point(705, 53)
        txtSIU1_46.MaxLength = 10
        txtSIU1_46.Multiline = True
        txtSIU1_46.Name = "txtSIU1_46"
        txtSIU1_46.Size = New System.Drawing.Size(70, 17)
        txtSIU1_46.TabIndex = 116
        txtSIU1_46.Text = "<Name>"
        '
        'txtSIU1_45
        '
        txtSIU1_45.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_45.Location = New System.Drawing.Point(705, 34)
        txtSIU1_45.MaxLength = 10
        txtSIU1_45.Multiline = True
        txtSIU1_45.Name = "txtSIU1_45"
        txtSIU1_45.Size = New System.Drawing.Size(70, 17)
        txtSIU1_45.TabIndex = 115
        txtSIU1_45.Text = "<Name>"
        '
        'chkSIU1_44
        '
        chkSIU1_44.AutoSize = True
        chkSIU1_44.Location = New System.Drawing.Point(780, 17)
        chkSIU1_44.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_44.Name = "chkSIU1_44"
        chkSIU1_44.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_44.Size = New System.Drawing.Size(52, 17)
        chkSIU1_44.TabIndex = 114
        chkSIU1_44.Text = "IO 44"
        chkSIU1_44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_44.UseVisualStyleBackColor = True
        '
        'chkSIU1_43
        '
        chkSIU1_43.AutoSize = True
        chkSIU1_43.Location = New System.Drawing.Point(605, 206)
        chkSIU1_43.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_43.Name = "chkSIU1_43"
        chkSIU1_43.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_43.Size = New System.Drawing.Size(52, 17)
        chkSIU1_43.TabIndex = 113
        chkSIU1_43.Text = "IO 43"
        chkSIU1_43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_43.UseVisualStyleBackColor = True
        '
        'chkSIU1_42
        '
        chkSIU1_42.AutoSize = True
        chkSIU1_42.Location = New System.Drawing.Point(605, 188)
        chkSIU1_42.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_42.Name = "chkSIU1_42"
        chkSIU1_42.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_42.Size = New System.Drawing.Size(52, 17)
        chkSIU1_42.TabIndex = 112
        chkSIU1_42.Text = "IO 42"
        chkSIU1_42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_42.UseVisualStyleBackColor = True
        '
        'txtSIU1_44
        '
        txtSIU1_44.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_44.Location = New System.Drawing.Point(705, 15)
        txtSIU1_44.MaxLength = 10
        txtSIU1_44.Multiline = True
        txtSIU1_44.Name = "txtSIU1_44"
        txtSIU1_44.Size = New System.Drawing.Size(70, 17)
        txtSIU1_44.TabIndex = 111
        txtSIU1_44.Text = "<Name>"
        '
        'txtSIU1_43
        '
        txtSIU1_43.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_43.Location = New System.Drawing.Point(530, 205)
        txtSIU1_43.MaxLength = 10
        txtSIU1_43.Multiline = True
        txtSIU1_43.Name = "txtSIU1_43"
        txtSIU1_43.Size = New System.Drawing.Size(70, 17)
        txtSIU1_43.TabIndex = 110
        txtSIU1_43.Text = "<Name>"
        '
        'txtSIU1_42
        '
        txtSIU1_42.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_42.Location = New System.Drawing.Point(530, 186)
        txtSIU1_42.MaxLength = 10
        txtSIU1_42.Multiline = True
        txtSIU1_42.Name = "txtSIU1_42"
        txtSIU1_42.Size = New System.Drawing.Size(70, 17)
        txtSIU1_42.TabIndex = 109
        txtSIU1_42.Text = "<Name>"
        '
        'chkSIU1_41
        '
        chkSIU1_41.AutoSize = True
        chkSIU1_41.Location = New System.Drawing.Point(605, 169)
        chkSIU1_41.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_41.Name = "chkSIU1_41"
        chkSIU1_41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_41.Size = New System.Drawing.Size(52, 17)
        chkSIU1_41.TabIndex = 108
        chkSIU1_41.Text = "IO 41"
        chkSIU1_41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_41.UseVisualStyleBackColor = True
        '
        'chkSIU1_40
        '
        chkSIU1_40.AutoSize = True
        chkSIU1_40.Location = New System.Drawing.Point(605, 150)
        chkSIU1_40.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_40.Name = "chkSIU1_40"
        chkSIU1_40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_40.Size = New System.Drawing.Size(52, 17)
        chkSIU1_40.TabIndex = 107
        chkSIU1_40.Text = "IO 40"
        chkSIU1_40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_40.UseVisualStyleBackColor = True
        '
        'txtSIU1_41
        '
        txtSIU1_41.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_41.Location = New System.Drawing.Point(530, 167)
        txtSIU1_41.MaxLength = 10
        txtSIU1_41.Multiline = True
        txtSIU1_41.Name = "txtSIU1_41"
        txtSIU1_41.Size = New System.Drawing.Size(70, 17)
        txtSIU1_41.TabIndex = 106
        txtSIU1_41.Text = "<Name>"
        '
        'txtSIU1_40
        '
        txtSIU1_40.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_40.Location = New System.Drawing.Point(530, 148)
        txtSIU1_40.MaxLength = 10
        txtSIU1_40.Multiline = True
        txtSIU1_40.Name = "txtSIU1_40"
        txtSIU1_40.Size = New System.Drawing.Size(70, 17)
        txtSIU1_40.TabIndex = 105
        txtSIU1_40.Text = "<Name>"
        '
        'chkSIU1_39
        '
        chkSIU1_39.AutoSize = True
        chkSIU1_39.Location = New System.Drawing.Point(605, 131)
        chkSIU1_39.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_39.Name = "chkSIU1_39"
        chkSIU1_39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_39.Size = New System.Drawing.Size(52, 17)
        chkSIU1_39.TabIndex = 104
        chkSIU1_39.Text = "IO 39"
        chkSIU1_39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_39.UseVisualStyleBackColor = True
        '
        'chkSIU1_38
        '
        chkSIU1_38.AutoSize = True
        chkSIU1_38.Location = New System.Drawing.Point(605, 112)
        chkSIU1_38.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_38.Name = "chkSIU1_38"
        chkSIU1_38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_38.Size = New System.Drawing.Size(52, 17)
        chkSIU1_38.TabIndex = 103
        chkSIU1_38.Text = "IO 38"
        chkSIU1_38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_38.UseVisualStyleBackColor = True
        '
        'chkSIU1_37
        '
        chkSIU1_37.AutoSize = True
        chkSIU1_37.Location = New System.Drawing.Point(605, 93)
        chkSIU1_37.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_37.Name = "chkSIU1_37"
        chkSIU1_37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_37.Size = New System.Drawing.Size(52, 17)
        chkSIU1_37.TabIndex = 102
        chkSIU1_37.Text = "IO 37"
        chkSIU1_37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_37.UseVisualStyleBackColor = True
        '
        'txtSIU1_39
        '
        txtSIU1_39.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_39.Location = New System.Drawing.Point(530, 129)
        txtSIU1_39.MaxLength = 10
        txtSIU1_39.Multiline = True
        txtSIU1_39.Name = "txtSIU1_39"
        txtSIU1_39.Size = New System.Drawing.Size(70, 17)
        txtSIU1_39.TabIndex = 101
        txtSIU1_39.Text = "<Name>"
        '
        'txtSIU1_38
        '
        txtSIU1_38.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_38.Location = New System.Drawing.Point(530, 110)
        txtSIU1_38.MaxLength = 10
        txtSIU1_38.Multiline = True
        txtSIU1_38.Name = "txtSIU1_38"
        txtSIU1_38.Size = New System.Drawing.Size(70, 17)
        txtSIU1_38.TabIndex = 100
        txtSIU1_38.Text = "<Name>"
        '
        'txtSIU1_37
        '
        txtSIU1_37.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_37.Location = New System.Drawing.Point(530, 91)
        txtSIU1_37.MaxLength = 10
        txtSIU1_37.Multiline = True
        txtSIU1_37.Name = "txtSIU1_37"
        txtSIU1_37.Size = New System.Drawing.Size(70, 17)
        txtSIU1_37.TabIndex = 99
        txtSIU1_37.Text = "<Name>"
        '
        'chkSIU1_36
        '
        chkSIU1_36.AutoSize = True
        chkSIU1_36.Location = New System.Drawing.Point(605, 74)
        chkSIU1_36.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_36.Name = "chkSIU1_36"
        chkSIU1_36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_36.Size = New System.Drawing.Size(52, 17)
        chkSIU1_36.TabIndex = 98
        chkSIU1_36.Text = "IO 36"
        chkSIU1_36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_36.UseVisualStyleBackColor = True
        '
        'chkSIU1_35
        '
        chkSIU1_35.AutoSize = True
        chkSIU1_35.Location = New System.Drawing.Point(605, 55)
        chkSIU1_35.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_35.Name = "chkSIU1_35"
        chkSIU1_35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_35.Size = New System.Drawing.Size(52, 17)
        chkSIU1_35.TabIndex = 97
        chkSIU1_35.Text = "IO 35"
        chkSIU1_35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_35.UseVisualStyleBackColor = True
        '
        'txtSIU1_36
        '
        txtSIU1_36.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_36.Location = New System.Drawing.Point(530, 72)
        txtSIU1_36.MaxLength = 10
        txtSIU1_36.Multiline = True
        txtSIU1_36.Name = "txtSIU1_36"
        txtSIU1_36.Size = New System.Drawing.Size(70, 17)
        txtSIU1_36.TabIndex = 96
        txtSIU1_36.Text = "<Name>"
        '
        'txtSIU1_35
        '
        txtSIU1_35.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_35.Location = New System.Drawing.Point(530, 53)
        txtSIU1_35.MaxLength = 10
        txtSIU1_35.Multiline = True
        txtSIU1_35.Name = "txtSIU1_35"
        txtSIU1_35.Size = New System.Drawing.Size(70, 17)
        txtSIU1_35.TabIndex = 95
        txtSIU1_35.Text = "<Name>"
        '
        'chkSIU1_34
        '
        chkSIU1_34.AutoSize = True
        chkSIU1_34.Location = New System.Drawing.Point(605, 36)
        chkSIU1_34.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_34.Name = "chkSIU1_34"
        chkSIU1_34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_34.Size = New System.Drawing.Size(52, 17)
        chkSIU1_34.TabIndex = 94
        chkSIU1_34.Text = "IO 34"
        chkSIU1_34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_34.UseVisualStyleBackColor = True
        '
        'chkSIU1_33
        '
        chkSIU1_33.AutoSize = True
        chkSIU1_33.Location = New System.Drawing.Point(605, 17)
        chkSIU1_33.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_33.Name = "chkSIU1_33"
        chkSIU1_33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_33.Size = New System.Drawing.Size(52, 17)
        chkSIU1_33.TabIndex = 93
        chkSIU1_33.Text = "IO 33"
        chkSIU1_33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_33.UseVisualStyleBackColor = True
        '
        'chkSIU1_32
        '
        chkSIU1_32.AutoSize = True
        chkSIU1_32.Location = New System.Drawing.Point(430, 206)
        chkSIU1_32.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_32.Name = "chkSIU1_32"
        chkSIU1_32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_32.Size = New System.Drawing.Size(52, 17)
        chkSIU1_32.TabIndex = 92
        chkSIU1_32.Text = "IO 32"
        chkSIU1_32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_32.UseVisualStyleBackColor = True
        '
        'txtSIU1_34
        '
        txtSIU1_34.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_34.Location = New System.Drawing.Point(530, 34)
        txtSIU1_34.MaxLength = 10
        txtSIU1_34.Multiline = True
        txtSIU1_34.Name = "txtSIU1_34"
        txtSIU1_34.Size = New System.Drawing.Size(70, 17)
        txtSIU1_34.TabIndex = 91
        txtSIU1_34.Text = "<Name>"
        '
        'txtSIU1_33
        '
        txtSIU1_33.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_33.Location = New System.Drawing.Point(530, 15)
        txtSIU1_33.MaxLength = 10
        txtSIU1_33.Multiline = True
        txtSIU1_33.Name = "txtSIU1_33"
        txtSIU1_33.Size = New System.Drawing.Size(70, 17)
        txtSIU1_33.TabIndex = 90
        txtSIU1_33.Text = "<Name>"
        '
        'txtSIU1_32
        '
        txtSIU1_32.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_32.Location = New System.Drawing.Point(355, 205)
        txtSIU1_32.MaxLength = 10
        txtSIU1_32.Multiline = True
        txtSIU1_32.Name = "txtSIU1_32"
        txtSIU1_32.Size = New System.Drawing.Size(70, 17)
        txtSIU1_32.TabIndex = 89
        txtSIU1_32.Text = "<Name>"
        '
        'chkSIU1_31
        '
        chkSIU1_31.AutoSize = True
        chkSIU1_31.Location = New System.Drawing.Point(430, 188)
        chkSIU1_31.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_31.Name = "chkSIU1_31"
        chkSIU1_31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_31.Size = New System.Drawing.Size(52, 17)
        chkSIU1_31.TabIndex = 88
        chkSIU1_31.Text = "IO 31"
        chkSIU1_31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_31.UseVisualStyleBackColor = True
        '
        'chkSIU1_30
        '
        chkSIU1_30.AutoSize = True
        chkSIU1_30.Location = New System.Drawing.Point(430, 169)
        chkSIU1_30.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_30.Name = "chkSIU1_30"
        chkSIU1_30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_30.Size = New System.Drawing.Size(52, 17)
        chkSIU1_30.TabIndex = 87
        chkSIU1_30.Text = "IO 30"
        chkSIU1_30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_30.UseVisualStyleBackColor = True
        '
        'txtSIU1_31
        '
        txtSIU1_31.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_31.Location = New System.Drawing.Point(355, 186)
        txtSIU1_31.MaxLength = 10
        txtSIU1_31.Multiline = True
        txtSIU1_31.Name = "txtSIU1_31"
        txtSIU1_31.Size = New System.Drawing.Size(70, 17)
        txtSIU1_31.TabIndex = 86
        txtSIU1_31.Text = "<Name>"
        '
        'chkSIU1_29
        '
        chkSIU1_29.AutoSize = True
        chkSIU1_29.Location = New System.Drawing.Point(430, 150)
        chkSIU1_29.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_29.Name = "chkSIU1_29"
        chkSIU1_29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_29.Size = New System.Drawing.Size(52, 17)
        chkSIU1_29.TabIndex = 84
        chkSIU1_29.Text = "IO 29"
        chkSIU1_29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_29.UseVisualStyleBackColor = True
        '
        'chkSIU1_28
        '
        chkSIU1_28.AutoSize = True
        chkSIU1_28.Location = New System.Drawing.Point(430, 131)
        chkSIU1_28.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_28.Name = "chkSIU1_28"
        chkSIU1_28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_28.Size = New System.Drawing.Size(52, 17)
        chkSIU1_28.TabIndex = 83
        chkSIU1_28.Text = "IO 28"
        chkSIU1_28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_28.UseVisualStyleBackColor = True
        '
        'chkSIU1_27
        '
        chkSIU1_27.AutoSize = True
        chkSIU1_27.Location = New System.Drawing.Point(430, 112)
        chkSIU1_27.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_27.Name = "chkSIU1_27"
        chkSIU1_27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_27.Size = New System.Drawing.Size(52, 17)
        chkSIU1_27.TabIndex = 82
        chkSIU1_27.Text = "IO 27"
        chkSIU1_27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_27.UseVisualStyleBackColor = True
        '
        'txtSIU1_29
        '
        txtSIU1_29.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_29.Location = New System.Drawing.Point(355, 148)
        txtSIU1_29.MaxLength = 10
        txtSIU1_29.Multiline = True
        txtSIU1_29.Name = "txtSIU1_29"
        txtSIU1_29.Size = New System.Drawing.Size(70, 17)
        txtSIU1_29.TabIndex = 81
        txtSIU1_29.Text = "<Name>"
        '
        'txtSIU1_27
        '
        txtSIU1_27.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_27.Location = New System.Drawing.Point(355, 110)
        txtSIU1_27.MaxLength = 10
        txtSIU1_27.Multiline = True
        txtSIU1_27.Name = "txtSIU1_27"
        txtSIU1_27.Size = New System.Drawing.Size(70, 17)
        txtSIU1_27.TabIndex = 79
        txtSIU1_27.Text = "<Name>"
        '
        'chkSIU1_26
        '
        chkSIU1_26.AutoSize = True
        chkSIU1_26.Location = New System.Drawing.Point(430, 93)
        chkSIU1_26.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_26.Name = "chkSIU1_26"
        chkSIU1_26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_26.Size = New System.Drawing.Size(52, 17)
        chkSIU1_26.TabIndex = 78
        chkSIU1_26.Text = "IO 26"
        chkSIU1_26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_26.UseVisualStyleBackColor = True
        '
        'chkSIU1_25
        '
        chkSIU1_25.AutoSize = True
        chkSIU1_25.Location = New System.Drawing.Point(430, 74)
        chkSIU1_25.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_25.Name = "chkSIU1_25"
        chkSIU1_25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_25.Size = New System.Drawing.Size(52, 17)
        chkSIU1_25.TabIndex = 77
        chkSIU1_25.Text = "IO 25"
        chkSIU1_25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_25.UseVisualStyleBackColor = True
        '
        'txtSIU1_25
        '
        txtSIU1_25.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_25.Location = New System.Drawing.Point(355, 72)
        txtSIU1_25.MaxLength = 10
        txtSIU1_25.Multiline = True
        txtSIU1_25.Name = "txtSIU1_25"
        txtSIU1_25.Size = New System.Drawing.Size(70, 17)
        txtSIU1_25.TabIndex = 75
        txtSIU1_25.Text = "<Name>"
        '
        'chkSIU1_24
        '
        chkSIU1_24.AutoSize = True
        chkSIU1_24.Location = New System.Drawing.Point(430, 55)
        chkSIU1_24.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_24.Name = "chkSIU1_24"
        chkSIU1_24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_24.Size = New System.Drawing.Size(52, 17)
        chkSIU1_24.TabIndex = 74
        chkSIU1_24.Text = "IO 24"
        chkSIU1_24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_24.UseVisualStyleBackColor = True
        '
        'chkSIU1_23
        '
        chkSIU1_23.AutoSize = True
        chkSIU1_23.Location = New System.Drawing.Point(430, 36)
        chkSIU1_23.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_23.Name = "chkSIU1_23"
        chkSIU1_23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_23.Size = New System.Drawing.Size(52, 17)
        chkSIU1_23.TabIndex = 73
        chkSIU1_23.Text = "IO 23"
        chkSIU1_23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_23.UseVisualStyleBackColor = True
        '
        'chkSIU1_22
        '
        chkSIU1_22.AutoSize = True
        chkSIU1_22.Location = New System.Drawing.Point(430, 17)
        chkSIU1_22.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_22.Name = "chkSIU1_22"
        chkSIU1_22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_22.Size = New System.Drawing.Size(52, 17)
        chkSIU1_22.TabIndex = 72
        chkSIU1_22.Text = "IO 22"
        chkSIU1_22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_22.UseVisualStyleBackColor = True
        '
        'txtSIU1_24
        '
        txtSIU1_24.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_24.Location = New System.Drawing.Point(355, 53)
        txtSIU1_24.MaxLength = 10
        txtSIU1_24.Multiline = True
        txtSIU1_24.Name = "txtSIU1_24"
        txtSIU1_24.Size = New System.Drawing.Size(70, 17)
        txtSIU1_24.TabIndex = 71
        txtSIU1_24.Text = "<Name>"
        '
        'txtSIU1_23
        '
        txtSIU1_23.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_23.Location = New System.Drawing.Point(355, 34)
        txtSIU1_23.MaxLength = 10
        txtSIU1_23.Multiline = True
        txtSIU1_23.Name = "txtSIU1_23"
        txtSIU1_23.Size = New System.Drawing.Size(70, 17)
        txtSIU1_23.TabIndex = 70
        txtSIU1_23.Text = "<Name>"
        '
        'txtSIU1_22
        '
        txtSIU1_22.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_22.Location = New System.Drawing.Point(355, 15)
        txtSIU1_22.MaxLength = 10
        txtSIU1_22.Multiline = True
        txtSIU1_22.Name = "txtSIU1_22"
        txtSIU1_22.Size = New System.Drawing.Size(70, 17)
        txtSIU1_22.TabIndex = 69
        txtSIU1_22.Text = "<Name>"
        '
        'chkSIU1_21
        '
        chkSIU1_21.AutoSize = True
        chkSIU1_21.Location = New System.Drawing.Point(256, 206)
        chkSIU1_21.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_21.Name = "chkSIU1_21"
        chkSIU1_21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_21.Size = New System.Drawing.Size(52, 17)
        chkSIU1_21.TabIndex = 68
        chkSIU1_21.Text = "IO 21"
        chkSIU1_21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_21.UseVisualStyleBackColor = True
        '
        'chkSIU1_20
        '
        chkSIU1_20.AutoSize = True
        chkSIU1_20.Location = New System.Drawing.Point(256, 188)
        chkSIU1_20.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_20.Name = "chkSIU1_20"
        chkSIU1_20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_20.Size = New System.Drawing.Size(52, 17)
        chkSIU1_20.TabIndex = 67
        chkSIU1_20.Text = "IO 20"
        chkSIU1_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_20.UseVisualStyleBackColor = True
        '
        'txtSIU1_21
        '
        txtSIU1_21.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_21.Location = New System.Drawing.Point(180, 205)
        txtSIU1_21.MaxLength = 10
        txtSIU1_21.Multiline = True
        txtSIU1_21.Name = "txtSIU1_21"
        txtSIU1_21.Size = New System.Drawing.Size(70, 17)
        txtSIU1_21.TabIndex = 66
        txtSIU1_21.Text = "<Name>"
        '
        'txtSIU1_20
        '
        txtSIU1_20.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_20.Location = New System.Drawing.Point(180, 186)
        txtSIU1_20.MaxLength = 10
        txtSIU1_20.Multiline = True
        txtSIU1_20.Name = "txtSIU1_20"
        txtSIU1_20.Size = New System.Drawing.Size(70, 17)
        txtSIU1_20.TabIndex = 65
        txtSIU1_20.Text = "<Name>"
        '
        'chkSIU1_19
        '
        chkSIU1_19.AutoSize = True
        chkSIU1_19.Location = New System.Drawing.Point(256, 169)
        chkSIU1_19.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_19.Name = "chkSIU1_19"
        chkSIU1_19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_19.Size = New System.Drawing.Size(52, 17)
        chkSIU1_19.TabIndex = 64
        chkSIU1_19.Text = "IO 19"
        chkSIU1_19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_19.UseVisualStyleBackColor = True
        '
        'chkSIU1_18
        '
        chkSIU1_18.AutoSize = True
        chkSIU1_18.Location = New System.Drawing.Point(256, 150)
        chkSIU1_18.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_18.Name = "chkSIU1_18"
        chkSIU1_18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_18.Size = New System.Drawing.Size(52, 17)
        chkSIU1_18.TabIndex = 63
        chkSIU1_18.Text = "IO 18"
        chkSIU1_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_18.UseVisualStyleBackColor = True
        '
        'chkSIU1_17
        '
        chkSIU1_17.AutoSize = True
        chkSIU1_17.Location = New System.Drawing.Point(256, 131)
        chkSIU1_17.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_17.Name = "chkSIU1_17"
        chkSIU1_17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_17.Size = New System.Drawing.Size(52, 17)
        chkSIU1_17.TabIndex = 62
        chkSIU1_17.Text = "IO 17"
        chkSIU1_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_17.UseVisualStyleBackColor = True
        '
        'txtSIU1_19
        '
        txtSIU1_19.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_19.Location = New System.Drawing.Point(180, 167)
        txtSIU1_19.MaxLength = 10
        txtSIU1_19.Multiline = True
        txtSIU1_19.Name = "txtSIU1_19"
        txtSIU1_19.Size = New System.Drawing.Size(70, 17)
        txtSIU1_19.TabIndex = 61
        txtSIU1_19.Text = "<Name>"
        '
        'txtSIU1_18
        '
        txtSIU1_18.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_18.Location = New System.Drawing.Point(180, 148)
        txtSIU1_18.MaxLength = 10
        txtSIU1_18.Multiline = True
        txtSIU1_18.Name = "txtSIU1_18"
        txtSIU1_18.Size = New System.Drawing.Size(70, 17)
        txtSIU1_18.TabIndex = 60
        txtSIU1_18.Text = "<Name>"
        '
        'txtSIU1_17
        '
        txtSIU1_17.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_17.Location = New System.Drawing.Point(180, 129)
        txtSIU1_17.MaxLength = 10
        txtSIU1_17.Multiline = True
        txtSIU1_17.Name = "txtSIU1_17"
        txtSIU1_17.Size = New System.Drawing.Size(70, 17)
        txtSIU1_17.TabIndex = 59
        txtSIU1_17.Text = "<Name>"
        '
        'chkSIU1_16
        '
        chkSIU1_16.AutoSize = True
        chkSIU1_16.Location = New System.Drawing.Point(256, 112)
        chkSIU1_16.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_16.Name = "chkSIU1_16"
        chkSIU1_16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_16.Size = New System.Drawing.Size(52, 17)
        chkSIU1_16.TabIndex = 58
        chkSIU1_16.Text = "IO 16"
        chkSIU1_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_16.UseVisualStyleBackColor = True
        '
        'chkSIU1_15
        '
        chkSIU1_15.AutoSize = True
        chkSIU1_15.Location = New System.Drawing.Point(256, 93)
        chkSIU1_15.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_15.Name = "chkSIU1_15"
        chkSIU1_15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_15.Size = New System.Drawing.Size(52, 17)
        chkSIU1_15.TabIndex = 57
        chkSIU1_15.Text = "IO 15"
        chkSIU1_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_15.UseVisualStyleBackColor = True
        '
        'txtSIU1_16
        '
        txtSIU1_16.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_16.Location = New System.Drawing.Point(180, 110)
        txtSIU1_16.MaxLength = 10
        txtSIU1_16.Multiline = True
        txtSIU1_16.Name = "txtSIU1_16"
        txtSIU1_16.Size = New System.Drawing.Size(70, 17)
        txtSIU1_16.TabIndex = 56
        txtSIU1_16.Text = "<Name>"
        '
        'txtSIU1_15
        '
        txtSIU1_15.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_15.Location = New System.Drawing.Point(180, 91)
        txtSIU1_15.MaxLength = 10
        txtSIU1_15.Multiline = True
        txtSIU1_15.Name = "txtSIU1_15"
        txtSIU1_15.Size = New System.Drawing.Size(70, 17)
        txtSIU1_15.TabIndex = 55
        txtSIU1_15.Text = "<Name>"
        '
        'chkSIU1_14
        '
        chkSIU1_14.AutoSize = True
        chkSIU1_14.Location = New System.Drawing.Point(256, 74)
        chkSIU1_14.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_14.Name = "chkSIU1_14"
        chkSIU1_14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_14.Size = New System.Drawing.Size(52, 17)
        chkSIU1_14.TabIndex = 54
        chkSIU1_14.Text = "IO 14"
        chkSIU1_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_14.UseVisualStyleBackColor = True
        '
        'chkSIU1_13
        '
        chkSIU1_13.AutoSize = True
        chkSIU1_13.Location = New System.Drawing.Point(256, 55)
        chkSIU1_13.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_13.Name = "chkSIU1_13"
        chkSIU1_13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_13.Size = New System.Drawing.Size(52, 17)
        chkSIU1_13.TabIndex = 53
        chkSIU1_13.Text = "IO 13"
        chkSIU1_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_13.UseVisualStyleBackColor = True
        '
        'chkSIU1_12
        '
        chkSIU1_12.AutoSize = True
        chkSIU1_12.Location = New System.Drawing.Point(256, 36)
        chkSIU1_12.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_12.Name = "chkSIU1_12"
        chkSIU1_12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_12.Size = New System.Drawing.Size(52, 17)
        chkSIU1_12.TabIndex = 52
        chkSIU1_12.Text = "IO 12"
        chkSIU1_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_12.UseVisualStyleBackColor = True
        '
        'txtSIU1_14
        '
        txtSIU1_14.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_14.Location = New System.Drawing.Point(180, 72)
        txtSIU1_14.MaxLength = 10
        txtSIU1_14.Multiline = True
        txtSIU1_14.Name = "txtSIU1_14"
        txtSIU1_14.Size = New System.Drawing.Size(70, 17)
        txtSIU1_14.TabIndex = 51
        txtSIU1_14.Text = "<Name>"
        '
        'txtSIU1_13
        '
        txtSIU1_13.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_13.Location = New System.Drawing.Point(180, 53)
        txtSIU1_13.MaxLength = 10
        txtSIU1_13.Multiline = True
        txtSIU1_13.Name = "txtSIU1_13"
        txtSIU1_13.Size = New System.Drawing.Size(70, 17)
        txtSIU1_13.TabIndex = 50
        txtSIU1_13.Text = "<Name>"
        '
        'txtSIU1_12
        '
        txtSIU1_12.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_12.Location = New System.Drawing.Point(180, 34)
        txtSIU1_12.MaxLength = 10
        txtSIU1_12.Multiline = True
        txtSIU1_12.Name = "txtSIU1_12"
        txtSIU1_12.Size = New System.Drawing.Size(70, 17)
        txtSIU1_12.TabIndex = 49
        txtSIU1_12.Text = "<Name>"
        '
        'chkSIU1_11
        '
        chkSIU1_11.AutoSize = True
        chkSIU1_11.Location = New System.Drawing.Point(256, 17)
        chkSIU1_11.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_11.Name = "chkSIU1_11"
        chkSIU1_11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_11.Size = New System.Drawing.Size(52, 17)
        chkSIU1_11.TabIndex = 48
        chkSIU1_11.Text = "IO 11"
        chkSIU1_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_11.UseVisualStyleBackColor = True
        '
        'chkSIU1_10
        '
        chkSIU1_10.AutoSize = True
        chkSIU1_10.Location = New System.Drawing.Point(80, 206)
        chkSIU1_10.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_10.Name = "chkSIU1_10"
        chkSIU1_10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_10.Size = New System.Drawing.Size(52, 17)
        chkSIU1_10.TabIndex = 47
        chkSIU1_10.Text = "IO 10"
        chkSIU1_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_10.UseVisualStyleBackColor = True
        '
        'txtSIU1_11
        '
        txtSIU1_11.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_11.Location = New System.Drawing.Point(180, 15)
        txtSIU1_11.MaxLength = 10
        txtSIU1_11.Multiline = True
        txtSIU1_11.Name = "txtSIU1_11"
        txtSIU1_11.Size = New System.Drawing.Size(70, 17)
        txtSIU1_11.TabIndex = 46
        txtSIU1_11.Text = "<Name>"
        '
        'txtSIU1_10
        '
        txtSIU1_10.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_10.Location = New System.Drawing.Point(5, 205)
        txtSIU1_10.MaxLength = 10
        txtSIU1_10.Multiline = True
        txtSIU1_10.Name = "txtSIU1_10"
        txtSIU1_10.Size = New System.Drawing.Size(70, 17)
        txtSIU1_10.TabIndex = 45
        txtSIU1_10.Text = "<Name>"
        '
        'chkSIU1_9
        '
        chkSIU1_9.AutoSize = True
        chkSIU1_9.Location = New System.Drawing.Point(80, 188)
        chkSIU1_9.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_9.Name = "chkSIU1_9"
        chkSIU1_9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_9.Size = New System.Drawing.Size(52, 17)
        chkSIU1_9.TabIndex = 44
        chkSIU1_9.Text = "IO 9"
        chkSIU1_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_9.UseVisualStyleBackColor = True
        '
        'chkSIU1_8
        '
        chkSIU1_8.AutoSize = True
        chkSIU1_8.Location = New System.Drawing.Point(80, 169)
        chkSIU1_8.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_8.Name = "chkSIU1_8"
        chkSIU1_8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_8.Size = New System.Drawing.Size(52, 17)
        chkSIU1_8.TabIndex = 43
        chkSIU1_8.Text = "IO 8"
        chkSIU1_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_8.UseVisualStyleBackColor = True
        '
        'chkSIU1_7
        '
        chkSIU1_7.AutoSize = True
        chkSIU1_7.Location = New System.Drawing.Point(80, 150)
        chkSIU1_7.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_7.Name = "chkSIU1_7"
        chkSIU1_7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_7.Size = New System.Drawing.Size(52, 17)
        chkSIU1_7.TabIndex = 42
        chkSIU1_7.Text = "IO 7"
        chkSIU1_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_7.UseVisualStyleBackColor = True
        '
        'txtSIU1_9
        '
        txtSIU1_9.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_9.Location = New System.Drawing.Point(5, 186)
        txtSIU1_9.MaxLength = 10
        txtSIU1_9.Multiline = True
        txtSIU1_9.Name = "txtSIU1_9"
        txtSIU1_9.Size = New System.Drawing.Size(70, 17)
        txtSIU1_9.TabIndex = 41
        txtSIU1_9.Text = "<Name>"
        '
        'txtSIU1_8
        '
        txtSIU1_8.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_8.Location = New System.Drawing.Point(5, 167)
        txtSIU1_8.MaxLength = 10
        txtSIU1_8.Multiline = True
        txtSIU1_8.Name = "txtSIU1_8"
        txtSIU1_8.Size = New System.Drawing.Size(70, 17)
        txtSIU1_8.TabIndex = 40
        txtSIU1_8.Text = "<Name>"
        '
        'txtSIU1_7
        '
        txtSIU1_7.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_7.Location = New System.Drawing.Point(5, 148)
        txtSIU1_7.MaxLength = 10
        txtSIU1_7.Multiline = True
        txtSIU1_7.Name = "txtSIU1_7"
        txtSIU1_7.Size = New System.Drawing.Size(70, 17)
        txtSIU1_7.TabIndex = 39
        txtSIU1_7.Text = "<Name>"
        '
        'chkSIU1_6
        '
        chkSIU1_6.AutoSize = True
        chkSIU1_6.Location = New System.Drawing.Point(80, 131)
        chkSIU1_6.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_6.Name = "chkSIU1_6"
        chkSIU1_6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_6.Size = New System.Drawing.Size(52, 17)
        chkSIU1_6.TabIndex = 38
        chkSIU1_6.Text = "IO 6"
        chkSIU1_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_6.UseVisualStyleBackColor = True
        '
        'chkSIU1_5
        '
        chkSIU1_5.AutoSize = True
        chkSIU1_5.Location = New System.Drawing.Point(80, 112)
        chkSIU1_5.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_5.Name = "chkSIU1_5"
        chkSIU1_5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_5.Size = New System.Drawing.Size(52, 17)
        chkSIU1_5.TabIndex = 37
        chkSIU1_5.Text = "IO 5"
        chkSIU1_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_5.UseVisualStyleBackColor = True
        '
        'txtSIU1_6
        '
        txtSIU1_6.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_6.Location = New System.Drawing.Point(5, 129)
        txtSIU1_6.MaxLength = 10
        txtSIU1_6.Multiline = True
        txtSIU1_6.Name = "txtSIU1_6"
        txtSIU1_6.Size = New System.Drawing.Size(70, 17)
        txtSIU1_6.TabIndex = 36
        txtSIU1_6.Text = "<Name>"
        '
        'txtSIU1_5
        '
        txtSIU1_5.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU1_5.Location = New System.Drawing.Point(5, 110)
        txtSIU1_5.MaxLength = 10
        txtSIU1_5.Multiline = True
        txtSIU1_5.Name = "txtSIU1_5"
        txtSIU1_5.Size = New System.Drawing.Size(70, 17)
        txtSIU1_5.TabIndex = 35
        txtSIU1_5.Text = "<Name>"
        '
        'chkSIU1_0
        '
        chkSIU1_0.AutoSize = True
        chkSIU1_0.Location = New System.Drawing.Point(80, 17)
        chkSIU1_0.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU1_0.Name = "chkSIU1_0"
        chkSIU1_0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU1_0.Size = New System.Drawing.Size(52, 17)
        chkSIU1_0.TabIndex = 28
        chkSIU1_0.Text = "IO 0"
        chkSIU1_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU1_0.UseVisualStyleBackColor = True
        '
        'ShapeContainer6
        '
        ShapeContainer6.Location = New System.Drawing.Point(3, 16)
        ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer6.Name = "ShapeContainer6"
        ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {shpInputLED1_55, shpInputLED1_54, shpInputLED1_4, shpInputLED1_3, shpInputLED1_2, shpInputLED1_1, shpInputLED1_59, shpInputLED1_58, shpInputLED1_57, shpInputLED1_56, shpInputLED1_49, shpInputLED1_50, shpInputLED1_51, shpInputLED1_52, shpInputLED1_53, shpInputLED1_48, shpInputLED1_47, shpInputLED1_46, shpInputLED1_45, shpInputLED1_44, shpInputLED1_34, shpInputLED1_35, shpInputLED1_36, shpInputLED1_37, shpInputLED1_38, shpInputLED1_39, shpInputLED1_40, shpInputLED1_41, shpInputLED1_42, shpInputLED1_43, shpInputLED1_33, shpInputLED1_32, shpInputLED1_31, shpInputLED1_30, shpInputLED1_29, shpInputLED1_28, shpInputLED1_27, shpInputLED1_26, shpInputLED1_25, shpInputLED1_24, shpInputLED1_23, shpInputLED1_22, shpInputLED1_21, shpInputLED1_20, shpInputLED1_19, shpInputLED1_18, shpInputLED1_17, shpInputLED1_16, shpInputLED1_15, shpInputLED1_14, shpInputLED1_13, shpInputLED1_12, shpInputLED1_11, shpInputLED1_10, shpInputLED1_9, shpInputLED1_8, shpInputLED1_6, shpInputLED1_7, shpInputLED1_5, shpInputLED1_0})
        ShapeContainer6.Size = New System.Drawing.Size(852, 246)
        ShapeContainer6.TabIndex = 0
        ShapeContainer6.TabStop = False
        '
        'shpInputLED1_55
        '
        shpInputLED1_55.FillColor = System.Drawing.Color.Blue
        shpInputLED1_55.Location = New System.Drawing.Point(835, 219)
        shpInputLED1_55.Name = "shpInputLED1_55"
        shpInputLED1_55.Size = New System.Drawing.Size(15, 15)
        shpInputLED1_55.Visible = False
        '
        'shpInputLED1_54
        '
        shpInputLED1_54.FillColor = System.Drawing.Color.Blue
        shpInputLED1_54.Location = New System.Drawing.Point(835, 190)
        shpInputLED1_54.Name = "shpInputLED1_54"
        shpInputLED1_54.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_4
        '
        shpInputLED1_4.FillColor = System.Drawing.Color.Blue
        shpInputLED1_4.Location = New System.Drawing.Point(135, 76)
        shpInputLED1_4.Name = "shpInputLED1_4"
        shpInputLED1_4.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_3
        '
        shpInputLED1_3.FillColor = System.Drawing.Color.Blue
        shpInputLED1_3.Location = New System.Drawing.Point(135, 57)
        shpInputLED1_3.Name = "shpInputLED1_3"
        shpInputLED1_3.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_2
        '
        shpInputLED1_2.FillColor = System.Drawing.Color.Blue
        shpInputLED1_2.Location = New System.Drawing.Point(135, 38)
        shpInputLED1_2.Name = "shpInputLED1_2"
        shpInputLED1_2.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_1
        '
        shpInputLED1_1.FillColor = System.Drawing.Color.Blue
        shpInputLED1_1.Location = New System.Drawing.Point(135, 19)
        shpInputLED1_1.Name = "shpInputLED1_1"
        shpInputLED1_1.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_59
        '
        shpInputLED1_59.FillColor = System.Drawing.Color.Blue
        shpInputLED1_59.Location = New System.Drawing.Point(661, 219)
        shpInputLED1_59.Name = "shpInputLED1_59"
        shpInputLED1_59.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_58
        '
        shpInputLED1_58.FillColor = System.Drawing.Color.Blue
        shpInputLED1_58.Location = New System.Drawing.Point(487, 219)
        shpInputLED1_58.Name = "shpInputLED1_58"
        shpInputLED1_58.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_57
        '
        shpInputLED1_57.FillColor = System.Drawing.Color.Blue
        shpInputLED1_57.Location = New System.Drawing.Point(313, 219)
        shpInputLED1_57.Name = "shpInputLED1_57"
        shpInputLED1_57.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_56
        '
        shpInputLED1_56.FillColor = System.Drawing.Color.Blue
        shpInputLED1_56.Location = New System.Drawing.Point(135, 219)
        shpInputLED1_56.Name = "shpInputLED1_56"
        shpInputLED1_56.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_49
        '
        shpInputLED1_49.FillColor = System.Drawing.Color.Blue
        shpInputLED1_49.Location = New System.Drawing.Point(835, 95)
        shpInputLED1_49.Name = "shpInputLED1_49"
        shpInputLED1_49.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_50
        '
        shpInputLED1_50.FillColor = System.Drawing.Color.Blue
        shpInputLED1_50.Location = New System.Drawing.Point(835, 114)
        shpInputLED1_50.Name = "shpInputLED1_50"
        shpInputLED1_50.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_51
        '
        shpInputLED1_51.FillColor = System.Drawing.Color.Blue
        shpInputLED1_51.Location = New System.Drawing.Point(835, 133)
        shpInputLED1_51.Name = "shpInputLED1_51"
        shpInputLED1_51.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_52
        '
        shpInputLED1_52.FillColor = System.Drawing.Color.Blue
        shpInputLED1_52.Location = New System.Drawing.Point(835, 152)
        shpInputLED1_52.Name = "shpInputLED1_52"
        shpInputLED1_52.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_53
        '
        shpInputLED1_53.FillColor = System.Drawing.Color.Blue
        shpInputLED1_53.Location = New System.Drawing.Point(835, 171)
        shpInputLED1_53.Name = "shpInputLED1_53"
        shpInputLED1_53.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_48
        '
        shpInputLED1_48.FillColor = System.Drawing.Color.Blue
        shpInputLED1_48.Location = New System.Drawing.Point(835, 76)
        shpInputLED1_48.Name = "shpInputLED1_48"
        shpInputLED1_48.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_47
        '
        shpInputLED1_47.FillColor = System.Drawing.Color.Blue
        shpInputLED1_47.Location = New System.Drawing.Point(835, 57)
        shpInputLED1_47.Name = "shpInputLED1_47"
        shpInputLED1_47.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_46
        '
        shpInputLED1_46.FillColor = System.Drawing.Color.Blue
        shpInputLED1_46.Location = New System.Drawing.Point(835, 38)
        shpInputLED1_46.Name = "shpInputLED1_46"
        shpInputLED1_46.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_45
        '
        shpInputLED1_45.FillColor = System.Drawing.Color.Blue
        shpInputLED1_45.Location = New System.Drawing.Point(835, 19)
        shpInputLED1_45.Name = "shpInputLED1_45"
        shpInputLED1_45.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_44
        '
        shpInputLED1_44.FillColor = System.Drawing.Color.Blue
        shpInputLED1_44.Location = New System.Drawing.Point(835, 0)
        shpInputLED1_44.Name = "shpInputLED1_44"
        shpInputLED1_44.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_34
        '
        shpInputLED1_34.FillColor = System.Drawing.Color.Blue
        shpInputLED1_34.Location = New System.Drawing.Point(660, 19)
        shpInputLED1_34.Name = "shpInputLED1_34"
        shpInputLED1_34.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_35
        '
        shpInputLED1_35.FillColor = System.Drawing.Color.Blue
        shpInputLED1_35.Location = New System.Drawing.Point(660, 38)
        shpInputLED1_35.Name = "shpInputLED1_35"
        shpInputLED1_35.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_36
        '
        shpInputLED1_36.FillColor = System.Drawing.Color.Blue
        shpInputLED1_36.Location = New System.Drawing.Point(660, 57)
        shpInputLED1_36.Name = "shpInputLED1_36"
        shpInputLED1_36.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_37
        '
        shpInputLED1_37.FillColor = System.Drawing.Color.Blue
        shpInputLED1_37.Location = New System.Drawing.Point(660, 76)
        shpInputLED1_37.Name = "shpInputLED1_37"
        shpInputLED1_37.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_38
        '
        shpInputLED1_38.FillColor = System.Drawing.Color.Blue
        shpInputLED1_38.Location = New System.Drawing.Point(660, 95)
        shpInputLED1_38.Name = "shpInputLED1_38"
        shpInputLED1_38.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_39
        '
        shpInputLED1_39.FillColor = System.Drawing.Color.Blue
        shpInputLED1_39.Location = New System.Drawing.Point(660, 114)
        shpInputLED1_39.Name = "shpInputLED1_39"
        shpInputLED1_39.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_40
        '
        shpInputLED1_40.FillColor = System.Drawing.Color.Blue
        shpInputLED1_40.Location = New System.Drawing.Point(660, 133)
        shpInputLED1_40.Name = "shpInputLED1_40"
        shpInputLED1_40.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_41
        '
        shpInputLED1_41.FillColor = System.Drawing.Color.Blue
        shpInputLED1_41.Location = New System.Drawing.Point(660, 152)
        shpInputLED1_41.Name = "shpInputLED1_41"
        shpInputLED1_41.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_42
        '
        shpInputLED1_42.FillColor = System.Drawing.Color.Blue
        shpInputLED1_42.Location = New System.Drawing.Point(660, 171)
        shpInputLED1_42.Name = "shpInputLED1_42"
        shpInputLED1_42.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_43
        '
        shpInputLED1_43.FillColor = System.Drawing.Color.Blue
        shpInputLED1_43.Location = New System.Drawing.Point(660, 190)
        shpInputLED1_43.Name = "shpInputLED1_43"
        shpInputLED1_43.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_33
        '
        shpInputLED1_33.FillColor = System.Drawing.Color.Blue
        shpInputLED1_33.Location = New System.Drawing.Point(660, 0)
        shpInputLED1_33.Name = "shpInputLED1_33"
        shpInputLED1_33.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_32
        '
        shpInputLED1_32.FillColor = System.Drawing.Color.Blue
        shpInputLED1_32.Location = New System.Drawing.Point(485, 190)
        shpInputLED1_32.Name = "shpInputLED1_32"
        shpInputLED1_32.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED1_31
        '
        shpInputLED1_31.FillColor = System.Drawing.Color.Blue
    End Sub
End Class
