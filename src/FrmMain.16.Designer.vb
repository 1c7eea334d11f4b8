Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        grpInputSIU4.Controls.Add(chkSIU4_23)
        grpInputSIU4.Controls.Add(chkSIU4_22)
        grpInputSIU4.Controls.Add(txtSIU4_24)
        grpInputSIU4.Controls.Add(txtSIU4_23)
        grpInputSIU4.Controls.Add(txtSIU4_22)
        grpInputSIU4.Controls.Add(chkSIU4_21)
        grpInputSIU4.Controls.Add(chkSIU4_20)
        grpInputSIU4.Controls.Add(txtSIU4_21)
        grpInputSIU4.Controls.Add(txtSIU4_20)
        grpInputSIU4.Controls.Add(chkSIU4_19)
        grpInputSIU4.Controls.Add(chkSIU4_18)
        grpInputSIU4.Controls.Add(chkSIU4_17)
        grpInputSIU4.Controls.Add(txtSIU4_19)
        grpInputSIU4.Controls.Add(txtSIU4_18)
        grpInputSIU4.Controls.Add(txtSIU4_17)
        grpInputSIU4.Controls.Add(chkSIU4_16)
        grpInputSIU4.Controls.Add(chkSIU4_15)
        grpInputSIU4.Controls.Add(txtSIU4_16)
        grpInputSIU4.Controls.Add(txtSIU4_15)
        grpInputSIU4.Controls.Add(chkSIU4_14)
        grpInputSIU4.Controls.Add(chkSIU4_13)
        grpInputSIU4.Controls.Add(chkSIU4_12)
        grpInputSIU4.Controls.Add(txtSIU4_14)
        grpInputSIU4.Controls.Add(txtSIU4_13)
        grpInputSIU4.Controls.Add(txtSIU4_12)
        grpInputSIU4.Controls.Add(chkSIU4_11)
        grpInputSIU4.Controls.Add(chkSIU4_10)
        grpInputSIU4.Controls.Add(txtSIU4_11)
        grpInputSIU4.Controls.Add(txtSIU4_10)
        grpInputSIU4.Controls.Add(chkSIU4_9)
        grpInputSIU4.Controls.Add(chkSIU4_8)
        grpInputSIU4.Controls.Add(chkSIU4_7)
        grpInputSIU4.Controls.Add(txtSIU4_9)
        grpInputSIU4.Controls.Add(txtSIU4_8)
        grpInputSIU4.Controls.Add(txtSIU4_7)
        grpInputSIU4.Controls.Add(chkSIU4_6)
        grpInputSIU4.Controls.Add(chkSIU4_5)
        grpInputSIU4.Controls.Add(txtSIU4_6)
        grpInputSIU4.Controls.Add(txtSIU4_5)
        grpInputSIU4.Controls.Add(chkSIU4_0)
        grpInputSIU4.Controls.Add(ShapeContainer4)
        grpInputSIU4.Location = New System.Drawing.Point(5, 5)
        grpInputSIU4.Name = "grpInputSIU4"
        grpInputSIU4.Size = New System.Drawing.Size(858, 258)
        grpInputSIU4.TabIndex = 25
        grpInputSIU4.TabStop = False
        '
        'btnHideSiu4
        '
        btnHideSiu4.Location = New System.Drawing.Point(795, 232)
        btnHideSiu4.Name = "btnHideSiu4"
        btnHideSiu4.Size = New System.Drawing.Size(55, 20)
        btnHideSiu4.TabIndex = 176
        btnHideSiu4.Text = "Hide"
        btnHideSiu4.UseVisualStyleBackColor = True
        '
        'lblSIUopto4_4
        '
        lblSIUopto4_4.AutoSize = True
        lblSIUopto4_4.Location = New System.Drawing.Point(610, 237)
        lblSIUopto4_4.Name = "lblSIUopto4_4"
        lblSIUopto4_4.Size = New System.Drawing.Size(39, 13)
        lblSIUopto4_4.TabIndex = 175
        lblSIUopto4_4.Text = "Opto 4"
        lblSIUopto4_4.Visible = False
        '
        'lblSIUopto4_3
        '
        lblSIUopto4_3.AutoSize = True
        lblSIUopto4_3.Location = New System.Drawing.Point(435, 237)
        lblSIUopto4_3.Name = "lblSIUopto4_3"
        lblSIUopto4_3.Size = New System.Drawing.Size(39, 13)
        lblSIUopto4_3.TabIndex = 174
        lblSIUopto4_3.Text = "Opto 3"
        lblSIUopto4_3.Visible = False
        '
        'lblSIUopto4_2
        '
        lblSIUopto4_2.AutoSize = True
        lblSIUopto4_2.Location = New System.Drawing.Point(260, 237)
        lblSIUopto4_2.Name = "lblSIUopto4_2"
        lblSIUopto4_2.Size = New System.Drawing.Size(39, 13)
        lblSIUopto4_2.TabIndex = 173
        lblSIUopto4_2.Text = "Opto 2"
        lblSIUopto4_2.Visible = False
        '
        'lblSIUopto4_1
        '
        lblSIUopto4_1.AutoSize = True
        lblSIUopto4_1.Location = New System.Drawing.Point(85, 237)
        lblSIUopto4_1.Name = "lblSIUopto4_1"
        lblSIUopto4_1.Size = New System.Drawing.Size(39, 13)
        lblSIUopto4_1.TabIndex = 172
        lblSIUopto4_1.Text = "Opto 1"
        lblSIUopto4_1.Visible = False
        '
        'txtSIU4_55
        '
        txtSIU4_55.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_55.Location = New System.Drawing.Point(705, 234)
        txtSIU4_55.MaxLength = 10
        txtSIU4_55.Multiline = True
        txtSIU4_55.Name = "txtSIU4_55"
        txtSIU4_55.ReadOnly = True
        txtSIU4_55.Size = New System.Drawing.Size(70, 17)
        txtSIU4_55.TabIndex = 151
        txtSIU4_55.Text = "<unused>"
        txtSIU4_55.Visible = False
        '
        'chkSIU4_55
        '
        chkSIU4_55.AutoSize = True
        chkSIU4_55.Location = New System.Drawing.Point(780, 236)
        chkSIU4_55.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_55.Name = "chkSIU4_55"
        chkSIU4_55.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_55.Size = New System.Drawing.Size(52, 17)
        chkSIU4_55.TabIndex = 150
        chkSIU4_55.Text = "IO 55"
        chkSIU4_55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_55.UseVisualStyleBackColor = True
        chkSIU4_55.Visible = False
        '
        'chkSIU4_59
        '
        chkSIU4_59.AutoSize = True
        chkSIU4_59.Location = New System.Drawing.Point(605, 236)
        chkSIU4_59.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_59.Name = "chkSIU4_59"
        chkSIU4_59.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_59.Size = New System.Drawing.Size(52, 17)
        chkSIU4_59.TabIndex = 149
        chkSIU4_59.Text = "IO 59"
        chkSIU4_59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_59.UseVisualStyleBackColor = True
        '
        'chkSIU4_58
        '
        chkSIU4_58.AutoSize = True
        chkSIU4_58.Location = New System.Drawing.Point(430, 236)
        chkSIU4_58.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_58.Name = "chkSIU4_58"
        chkSIU4_58.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_58.Size = New System.Drawing.Size(52, 17)
        chkSIU4_58.TabIndex = 148
        chkSIU4_58.Text = "IO 58"
        chkSIU4_58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_58.UseVisualStyleBackColor = True
        '
        'chkSIU4_57
        '
        chkSIU4_57.AutoSize = True
        chkSIU4_57.Location = New System.Drawing.Point(256, 236)
        chkSIU4_57.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_57.Name = "chkSIU4_57"
        chkSIU4_57.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_57.Size = New System.Drawing.Size(52, 17)
        chkSIU4_57.TabIndex = 147
        chkSIU4_57.Text = "IO 57"
        chkSIU4_57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_57.UseVisualStyleBackColor = True
        '
        'chkSIU4_56
        '
        chkSIU4_56.AutoSize = True
        chkSIU4_56.Location = New System.Drawing.Point(80, 236)
        chkSIU4_56.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_56.Name = "chkSIU4_56"
        chkSIU4_56.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_56.Size = New System.Drawing.Size(52, 17)
        chkSIU4_56.TabIndex = 146
        chkSIU4_56.Text = "IO 56"
        chkSIU4_56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_56.UseVisualStyleBackColor = True
        '
        'txtSIU4_54
        '
        txtSIU4_54.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_54.Location = New System.Drawing.Point(705, 205)
        txtSIU4_54.MaxLength = 10
        txtSIU4_54.Multiline = True
        txtSIU4_54.Name = "txtSIU4_54"
        txtSIU4_54.ReadOnly = True
        txtSIU4_54.Size = New System.Drawing.Size(70, 17)
        txtSIU4_54.TabIndex = 145
        txtSIU4_54.Text = "Active LED"
        '
        'chkSIU4_54
        '
        chkSIU4_54.AutoSize = True
        chkSIU4_54.Location = New System.Drawing.Point(780, 207)
        chkSIU4_54.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_54.Name = "chkSIU4_54"
        chkSIU4_54.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_54.Size = New System.Drawing.Size(52, 17)
        chkSIU4_54.TabIndex = 144
        chkSIU4_54.Text = "IO 54"
        chkSIU4_54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_54.UseVisualStyleBackColor = True
        '
        'txtSIU4_26
        '
        txtSIU4_26.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_26.Location = New System.Drawing.Point(355, 91)
        txtSIU4_26.MaxLength = 10
        txtSIU4_26.Multiline = True
        txtSIU4_26.Name = "txtSIU4_26"
        txtSIU4_26.Size = New System.Drawing.Size(70, 17)
        txtSIU4_26.TabIndex = 143
        txtSIU4_26.Text = "<Name>"
        '
        'chkSIU4_4
        '
        chkSIU4_4.AutoSize = True
        chkSIU4_4.Location = New System.Drawing.Point(80, 93)
        chkSIU4_4.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_4.Name = "chkSIU4_4"
        chkSIU4_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_4.Size = New System.Drawing.Size(52, 17)
        chkSIU4_4.TabIndex = 33
        chkSIU4_4.Text = "IO 4"
        chkSIU4_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_4.UseVisualStyleBackColor = True
        '
        'chkSIU4_1
        '
        chkSIU4_1.AutoSize = True
        chkSIU4_1.Location = New System.Drawing.Point(80, 36)
        chkSIU4_1.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_1.Name = "chkSIU4_1"
        chkSIU4_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_1.Size = New System.Drawing.Size(52, 17)
        chkSIU4_1.TabIndex = 27
        chkSIU4_1.Text = "IO 1"
        chkSIU4_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_1.UseVisualStyleBackColor = True
        '
        'chkSIU4_3
        '
        chkSIU4_3.AutoSize = True
        chkSIU4_3.Location = New System.Drawing.Point(80, 74)
        chkSIU4_3.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_3.Name = "chkSIU4_3"
        chkSIU4_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_3.Size = New System.Drawing.Size(52, 17)
        chkSIU4_3.TabIndex = 32
        chkSIU4_3.Text = "IO 3"
        chkSIU4_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_3.UseVisualStyleBackColor = True
        '
        'chkSIU4_2
        '
        chkSIU4_2.AutoSize = True
        chkSIU4_2.Location = New System.Drawing.Point(80, 55)
        chkSIU4_2.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_2.Name = "chkSIU4_2"
        chkSIU4_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_2.Size = New System.Drawing.Size(52, 17)
        chkSIU4_2.TabIndex = 31
        chkSIU4_2.Text = "IO 2"
        chkSIU4_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_2.UseVisualStyleBackColor = True
        '
        'txtSIU4_4
        '
        txtSIU4_4.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_4.Location = New System.Drawing.Point(5, 91)
        txtSIU4_4.MaxLength = 10
        txtSIU4_4.Multiline = True
        txtSIU4_4.Name = "txtSIU4_4"
        txtSIU4_4.Size = New System.Drawing.Size(70, 17)
        txtSIU4_4.TabIndex = 30
        txtSIU4_4.Text = "<Name>"
        '
        'txtSIU4_1
        '
        txtSIU4_1.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_1.Location = New System.Drawing.Point(5, 34)
        txtSIU4_1.MaxLength = 10
        txtSIU4_1.Multiline = True
        txtSIU4_1.Name = "txtSIU4_1"
        txtSIU4_1.Size = New System.Drawing.Size(70, 17)
        txtSIU4_1.TabIndex = 25
        txtSIU4_1.Text = "<Name>"
        '
        'txtSIU4_2
        '
        txtSIU4_2.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_2.Location = New System.Drawing.Point(5, 53)
        txtSIU4_2.MaxLength = 10
        txtSIU4_2.Multiline = True
        txtSIU4_2.Name = "txtSIU4_2"
        txtSIU4_2.Size = New System.Drawing.Size(70, 17)
        txtSIU4_2.TabIndex = 28
        txtSIU4_2.Text = "<Name>"
        '
        'txtSIU4_3
        '
        txtSIU4_3.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_3.Location = New System.Drawing.Point(5, 72)
        txtSIU4_3.MaxLength = 10
        txtSIU4_3.Multiline = True
        txtSIU4_3.Name = "txtSIU4_3"
        txtSIU4_3.Size = New System.Drawing.Size(70, 17)
        txtSIU4_3.TabIndex = 29
        txtSIU4_3.Text = "<Name>"
        '
        'txtSIU4_0
        '
        txtSIU4_0.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_0.Location = New System.Drawing.Point(5, 15)
        txtSIU4_0.MaxLength = 10
        txtSIU4_0.Multiline = True
        txtSIU4_0.Name = "txtSIU4_0"
        txtSIU4_0.Size = New System.Drawing.Size(70, 17)
        txtSIU4_0.TabIndex = 34
        txtSIU4_0.Text = "<Name>"
        '
        'txtSIU4_59
        '
        txtSIU4_59.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_59.Location = New System.Drawing.Point(530, 235)
        txtSIU4_59.MaxLength = 10
        txtSIU4_59.Multiline = True
        txtSIU4_59.Name = "txtSIU4_59"
        txtSIU4_59.Size = New System.Drawing.Size(70, 17)
        txtSIU4_59.TabIndex = 138
        txtSIU4_59.Text = "Opto 4"
        '
        'txtSIU4_58
        '
        txtSIU4_58.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_58.Location = New System.Drawing.Point(355, 235)
        txtSIU4_58.MaxLength = 10
        txtSIU4_58.Multiline = True
        txtSIU4_58.Name = "txtSIU4_58"
        txtSIU4_58.Size = New System.Drawing.Size(70, 17)
        txtSIU4_58.TabIndex = 137
        txtSIU4_58.Text = "Opto 3"
        '
        'txtSIU4_57
        '
        txtSIU4_57.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_57.Location = New System.Drawing.Point(180, 235)
        txtSIU4_57.MaxLength = 10
        txtSIU4_57.Multiline = True
        txtSIU4_57.Name = "txtSIU4_57"
        txtSIU4_57.Size = New System.Drawing.Size(70, 17)
        txtSIU4_57.TabIndex = 136
        txtSIU4_57.Text = "Opto 2"
        '
        'txtSIU4_56
        '
        txtSIU4_56.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_56.Location = New System.Drawing.Point(5, 235)
        txtSIU4_56.MaxLength = 10
        txtSIU4_56.Multiline = True
        txtSIU4_56.Name = "txtSIU4_56"
        txtSIU4_56.Size = New System.Drawing.Size(70, 17)
        txtSIU4_56.TabIndex = 135
        txtSIU4_56.Text = "Opto 1"
        '
        'txtSIU4_28
        '
        txtSIU4_28.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_28.Location = New System.Drawing.Point(355, 129)
        txtSIU4_28.MaxLength = 10
        txtSIU4_28.Multiline = True
        txtSIU4_28.Name = "txtSIU4_28"
        txtSIU4_28.Size = New System.Drawing.Size(70, 17)
        txtSIU4_28.TabIndex = 134
        txtSIU4_28.Text = "<Name>"
        '
        'txtSIU4_30
        '
        txtSIU4_30.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_30.Location = New System.Drawing.Point(355, 167)
        txtSIU4_30.MaxLength = 10
        txtSIU4_30.Multiline = True
        txtSIU4_30.Name = "txtSIU4_30"
        txtSIU4_30.Size = New System.Drawing.Size(70, 17)
        txtSIU4_30.TabIndex = 133
        txtSIU4_30.Text = "<Name>"
        '
        'chkSIU4_53
        '
        chkSIU4_53.AutoSize = True
        chkSIU4_53.Location = New System.Drawing.Point(780, 188)
        chkSIU4_53.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_53.Name = "chkSIU4_53"
        chkSIU4_53.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_53.Size = New System.Drawing.Size(52, 17)
        chkSIU4_53.TabIndex = 132
        chkSIU4_53.Text = "IO 53"
        chkSIU4_53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_53.UseVisualStyleBackColor = True
        '
        'txtSIU4_53
        '
        txtSIU4_53.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_53.Location = New System.Drawing.Point(705, 186)
        txtSIU4_53.MaxLength = 10
        txtSIU4_53.Multiline = True
        txtSIU4_53.Name = "txtSIU4_53"
        txtSIU4_53.Size = New System.Drawing.Size(70, 17)
        txtSIU4_53.TabIndex = 131
        txtSIU4_53.Text = "<Name>"
        '
        'chkSIU4_52
        '
        chkSIU4_52.AutoSize = True
        chkSIU4_52.Location = New System.Drawing.Point(780, 169)
        chkSIU4_52.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_52.Name = "chkSIU4_52"
        chkSIU4_52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_52.Size = New System.Drawing.Size(52, 17)
        chkSIU4_52.TabIndex = 130
        chkSIU4_52.Text = "IO 52"
        chkSIU4_52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_52.UseVisualStyleBackColor = True
        '
        'txtSIU4_52
        '
        txtSIU4_52.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_52.Location = New System.Drawing.Point(705, 167)
        txtSIU4_52.MaxLength = 10
        txtSIU4_52.Multiline = True
        txtSIU4_52.Name = "txtSIU4_52"
        txtSIU4_52.Size = New System.Drawing.Size(70, 17)
        txtSIU4_52.TabIndex = 129
        txtSIU4_52.Text = "<Name>"
        '
        'chkSIU4_51
        '
        chkSIU4_51.AutoSize = True
        chkSIU4_51.Location = New System.Drawing.Point(780, 150)
        chkSIU4_51.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_51.Name = "chkSIU4_51"
        chkSIU4_51.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_51.Size = New System.Drawing.Size(52, 17)
        chkSIU4_51.TabIndex = 128
        chkSIU4_51.Text = "IO 51"
        chkSIU4_51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_51.UseVisualStyleBackColor = True
        '
        'chkSIU4_50
        '
        chkSIU4_50.AutoSize = True
        chkSIU4_50.Location = New System.Drawing.Point(780, 131)
        chkSIU4_50.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_50.Name = "chkSIU4_50"
        chkSIU4_50.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_50.Size = New System.Drawing.Size(52, 17)
        chkSIU4_50.TabIndex = 127
        chkSIU4_50.Text = "IO 50"
        chkSIU4_50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_50.UseVisualStyleBackColor = True
        '
        'txtSIU4_51
        '
        txtSIU4_51.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_51.Location = New System.Drawing.Point(705, 148)
        txtSIU4_51.MaxLength = 10
        txtSIU4_51.Multiline = True
        txtSIU4_51.Name = "txtSIU4_51"
        txtSIU4_51.Size = New System.Drawing.Size(70, 17)
        txtSIU4_51.TabIndex = 126
        txtSIU4_51.Text = "<Name>"
        '
        'txtSIU4_50
        '
        txtSIU4_50.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_50.Location = New System.Drawing.Point(705, 129)
        txtSIU4_50.MaxLength = 10
        txtSIU4_50.Multiline = True
        txtSIU4_50.Name = "txtSIU4_50"
        txtSIU4_50.Size = New System.Drawing.Size(70, 17)
        txtSIU4_50.TabIndex = 125
        txtSIU4_50.Text = "<Name>"
        '
        'chkSIU4_49
        '
        chkSIU4_49.AutoSize = True
        chkSIU4_49.Location = New System.Drawing.Point(780, 112)
        chkSIU4_49.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_49.Name = "chkSIU4_49"
        chkSIU4_49.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_49.Size = New System.Drawing.Size(52, 17)
        chkSIU4_49.TabIndex = 124
        chkSIU4_49.Text = "IO 49"
        chkSIU4_49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_49.UseVisualStyleBackColor = True
        '
        'chkSIU4_48
        '
        chkSIU4_48.AutoSize = True
        chkSIU4_48.Location = New System.Drawing.Point(780, 93)
        chkSIU4_48.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_48.Name = "chkSIU4_48"
        chkSIU4_48.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_48.Size = New System.Drawing.Size(52, 17)
        chkSIU4_48.TabIndex = 123
        chkSIU4_48.Text = "IO 48"
        chkSIU4_48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_48.UseVisualStyleBackColor = True
        '
        'chkSIU4_47
        '
        chkSIU4_47.AutoSize = True
        chkSIU4_47.Location = New System.Drawing.Point(780, 74)
        chkSIU4_47.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_47.Name = "chkSIU4_47"
        chkSIU4_47.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_47.Size = New System.Drawing.Size(52, 17)
        chkSIU4_47.TabIndex = 122
        chkSIU4_47.Text = "IO 47"
        chkSIU4_47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_47.UseVisualStyleBackColor = True
        '
        'txtSIU4_49
        '
        txtSIU4_49.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_49.Location = New System.Drawing.Point(705, 110)
        txtSIU4_49.MaxLength = 10
        txtSIU4_49.Multiline = True
        txtSIU4_49.Name = "txtSIU4_49"
        txtSIU4_49.Size = New System.Drawing.Size(70, 17)
        txtSIU4_49.TabIndex = 121
        txtSIU4_49.Text = "<Name>"
        '
        'txtSIU4_48
        '
        txtSIU4_48.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_48.Location = New System.Drawing.Point(705, 91)
        txtSIU4_48.MaxLength = 10
        txtSIU4_48.Multiline = True
        txtSIU4_48.Name = "txtSIU4_48"
        txtSIU4_48.Size = New System.Drawing.Size(70, 17)
        txtSIU4_48.TabIndex = 120
        txtSIU4_48.Text = "<Name>"
        '
        'txtSIU4_47
        '
        txtSIU4_47.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_47.Location = New System.Drawing.Point(705, 72)
        txtSIU4_47.MaxLength = 10
        txtSIU4_47.Multiline = True
        txtSIU4_47.Name = "txtSIU4_47"
        txtSIU4_47.Size = New System.Drawing.Size(70, 17)
        txtSIU4_47.TabIndex = 119
        txtSIU4_47.Text = "<Name>"
        '
        'chkSIU4_46
        '
        chkSIU4_46.AutoSize = True
        chkSIU4_46.Location = New System.Drawing.Point(780, 55)
        chkSIU4_46.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_46.Name = "chkSIU4_46"
        chkSIU4_46.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_46.Size = New System.Drawing.Size(52, 17)
        chkSIU4_46.TabIndex = 118
        chkSIU4_46.Text = "IO 46"
        chkSIU4_46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_46.UseVisualStyleBackColor = True
        '
        'chkSIU4_45
        '
        chkSIU4_45.AutoSize = True
        chkSIU4_45.Location = New System.Drawing.Point(780, 36)
        chkSIU4_45.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_45.Name = "chkSIU4_45"
        chkSIU4_45.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_45.Size = New System.Drawing.Size(52, 17)
        chkSIU4_45.TabIndex = 117
        chkSIU4_45.Text = "IO 45"
        chkSIU4_45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_45.UseVisualStyleBackColor = True
        '
        'txtSIU4_46
        '
        txtSIU4_46.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_46.Location = New System.Drawing.Point(705, 53)
        txtSIU4_46.MaxLength = 10
        txtSIU4_46.Multiline = True
        txtSIU4_46.Name = "txtSIU4_46"
        txtSIU4_46.Size = New System.Drawing.Size(70, 17)
        txtSIU4_46.TabIndex = 116
        txtSIU4_46.Text = "<Name>"
        '
        'txtSIU4_45
        '
        txtSIU4_45.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_45.Location = New System.Drawing.Point(705, 34)
        txtSIU4_45.MaxLength = 10
        txtSIU4_45.Multiline = True
        txtSIU4_45.Name = "txtSIU4_45"
        txtSIU4_45.Size = New System.Drawing.Size(70, 17)
        txtSIU4_45.TabIndex = 115
        txtSIU4_45.Text = "<Name>"
        '
        'chkSIU4_44
        '
        chkSIU4_44.AutoSize = True
        chkSIU4_44.Location = New System.Drawing.Point(780, 17)
        chkSIU4_44.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_44.Name = "chkSIU4_44"
        chkSIU4_44.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_44.Size = New System.Drawing.Size(52, 17)
        chkSIU4_44.TabIndex = 114
        chkSIU4_44.Text = "IO 44"
        chkSIU4_44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_44.UseVisualStyleBackColor = True
        '
        'chkSIU4_43
        '
        chkSIU4_43.AutoSize = True
        chkSIU4_43.Location = New System.Drawing.Point(605, 206)
        chkSIU4_43.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_43.Name = "chkSIU4_43"
        chkSIU4_43.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_43.Size = New System.Drawing.Size(52, 17)
        chkSIU4_43.TabIndex = 113
        chkSIU4_43.Text = "IO 43"
        chkSIU4_43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_43.UseVisualStyleBackColor = True
        '
        'chkSIU4_42
        '
        chkSIU4_42.AutoSize = True
        chkSIU4_42.Location = New System.Drawing.Point(605, 188)
        chkSIU4_42.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_42.Name = "chkSIU4_42"
        chkSIU4_42.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_42.Size = New System.Drawing.Size(52, 17)
        chkSIU4_42.TabIndex = 112
        chkSIU4_42.Text = "IO 42"
        chkSIU4_42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_42.UseVisualStyleBackColor = True
        '
        'txtSIU4_44
        '
        txtSIU4_44.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_44.Location = New System.Drawing.Point(705, 15)
        txtSIU4_44.MaxLength = 10
        txtSIU4_44.Multiline = True
        txtSIU4_44.Name = "txtSIU4_44"
        txtSIU4_44.Size = New System.Drawing.Size(70, 17)
        txtSIU4_44.TabIndex = 111
        txtSIU4_44.Text = "<Name>"
        '
        'txtSIU4_43
        '
        txtSIU4_43.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_43.Location = New System.Drawing.Point(530, 205)
        txtSIU4_43.MaxLength = 10
        txtSIU4_43.Multiline = True
        txtSIU4_43.Name = "txtSIU4_43"
        txtSIU4_43.Size = New System.Drawing.Size(70, 17)
        txtSIU4_43.TabIndex = 110
        txtSIU4_43.Text = "<Name>"
        '
        'txtSIU4_42
        '
        txtSIU4_42.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_42.Location = New System.Drawing.Point(530, 186)
        txtSIU4_42.MaxLength = 10
        txtSIU4_42.Multiline = True
        txtSIU4_42.Name = "txtSIU4_42"
        txtSIU4_42.Size = New System.Drawing.Size(70, 17)
        txtSIU4_42.TabIndex = 109
        txtSIU4_42.Text = "<Name>"
        '
        'chkSIU4_41
        '
        chkSIU4_41.AutoSize = True
        chkSIU4_41.Location = New System.Drawing.Point(605, 169)
        chkSIU4_41.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_41.Name = "chkSIU4_41"
        chkSIU4_41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_41.Size = New System.Drawing.Size(52, 17)
        chkSIU4_41.TabIndex = 108
        chkSIU4_41.Text = "IO 41"
        chkSIU4_41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_41.UseVisualStyleBackColor = True
        '
        'chkSIU4_40
        '
        chkSIU4_40.AutoSize = True
        chkSIU4_40.Location = New System.Drawing.Point(605, 150)
        chkSIU4_40.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_40.Name = "chkSIU4_40"
        chkSIU4_40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_40.Size = New System.Drawing.Size(52, 17)
        chkSIU4_40.TabIndex = 107
        chkSIU4_40.Text = "IO 40"
        chkSIU4_40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_40.UseVisualStyleBackColor = True
        '
        'txtSIU4_41
        '
        txtSIU4_41.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_41.Location = New System.Drawing.Point(530, 167)
        txtSIU4_41.MaxLength = 10
        txtSIU4_41.Multiline = True
        txtSIU4_41.Name = "txtSIU4_41"
        txtSIU4_41.Size = New System.Drawing.Size(70, 17)
        txtSIU4_41.TabIndex = 106
        txtSIU4_41.Text = "<Name>"
        '
        'txtSIU4_40
        '
        txtSIU4_40.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_40.Location = New System.Drawing.Point(530, 148)
        txtSIU4_40.MaxLength = 10
        txtSIU4_40.Multiline = True
        txtSIU4_40.Name = "txtSIU4_40"
        txtSIU4_40.Size = New System.Drawing.Size(70, 17)
        txtSIU4_40.TabIndex = 105
        txtSIU4_40.Text = "<Name>"
        '
        'chkSIU4_39
        '
        chkSIU4_39.AutoSize = True
        chkSIU4_39.Location = New System.Drawing.Point(605, 131)
        chkSIU4_39.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_39.Name = "chkSIU4_39"
        chkSIU4_39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_39.Size = New System.Drawing.Size(52, 17)
        chkSIU4_39.TabIndex = 104
        chkSIU4_39.Text = "IO 39"
        chkSIU4_39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_39.UseVisualStyleBackColor = True
        '
        'chkSIU4_38
        '
        chkSIU4_38.AutoSize = True
        chkSIU4_38.Location = New System.Drawing.Point(605, 112)
        chkSIU4_38.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_38.Name = "chkSIU4_38"
        chkSIU4_38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_38.Size = New System.Drawing.Size(52, 17)
        chkSIU4_38.TabIndex = 103
        chkSIU4_38.Text = "IO 38"
        chkSIU4_38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_38.UseVisualStyleBackColor = True
        '
        'chkSIU4_37
        '
        chkSIU4_37.AutoSize = True
        chkSIU4_37.Location = New System.Drawing.Point(605, 93)
        chkSIU4_37.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_37.Name = "chkSIU4_37"
        chkSIU4_37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_37.Size = New System.Drawing.Size(52, 17)
        chkSIU4_37.TabIndex = 102
        chkSIU4_37.Text = "IO 37"
        chkSIU4_37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_37.UseVisualStyleBackColor = True
        '
        'txtSIU4_39
        '
        txtSIU4_39.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_39.Location = New System.Drawing.Point(530, 129)
        txtSIU4_39.MaxLength = 10
        txtSIU4_39.Multiline = True
        txtSIU4_39.Name = "txtSIU4_39"
        txtSIU4_39.Size = New System.Drawing.Size(70, 17)
        txtSIU4_39.TabIndex = 101
        txtSIU4_39.Text = "<Name>"
        '
        'txtSIU4_38
        '
        txtSIU4_38.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_38.Location = New System.Drawing.Point(530, 110)
        txtSIU4_38.MaxLength = 10
        txtSIU4_38.Multiline = True
        txtSIU4_38.Name = "txtSIU4_38"
        txtSIU4_38.Size = New System.Drawing.Size(70, 17)
        txtSIU4_38.TabIndex = 100
        txtSIU4_38.Text = "<Name>"
        '
        'txtSIU4_37
        '
        txtSIU4_37.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_37.Location = New System.Drawing.Point(530, 91)
        txtSIU4_37.MaxLength = 10
        txtSIU4_37.Multiline = True
        txtSIU4_37.Name = "txtSIU4_37"
        txtSIU4_37.Size = New System.Drawing.Size(70, 17)
        txtSIU4_37.TabIndex = 99
        txtSIU4_37.Text = "<Name>"
        '
        'chkSIU4_36
        '
        chkSIU4_36.AutoSize = True
        chkSIU4_36.Location = New System.Drawing.Point(605, 74)
        chkSIU4_36.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_36.Name = "chkSIU4_36"
        chkSIU4_36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_36.Size = New System.Drawing.Size(52, 17)
        chkSIU4_36.TabIndex = 98
        chkSIU4_36.Text = "IO 36"
        chkSIU4_36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_36.UseVisualStyleBackColor = True
        '
        'chkSIU4_35
        '
        chkSIU4_35.AutoSize = True
        chkSIU4_35.Location = New System.Drawing.Point(605, 55)
        chkSIU4_35.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_35.Name = "chkSIU4_35"
        chkSIU4_35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_35.Size = New System.Drawing.Size(52, 17)
        chkSIU4_35.TabIndex = 97
        chkSIU4_35.Text = "IO 35"
        chkSIU4_35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_35.UseVisualStyleBackColor = True
        '
        'txtSIU4_36
        '
        txtSIU4_36.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_36.Location = New System.Drawing.Point(530, 72)
        txtSIU4_36.MaxLength = 10
        txtSIU4_36.Multiline = True
        txtSIU4_36.Name = "txtSIU4_36"
        txtSIU4_36.Size = New System.Drawing.Size(70, 17)
        txtSIU4_36.TabIndex = 96
        txtSIU4_36.Text = "<Name>"
        '
        'txtSIU4_35
        '
        txtSIU4_35.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_35.Location = New System.Drawing.Point(530, 53)
        txtSIU4_35.MaxLength = 10
        txtSIU4_35.Multiline = True
        txtSIU4_35.Name = "txtSIU4_35"
        txtSIU4_35.Size = New System.Drawing.Size(70, 17)
        txtSIU4_35.TabIndex = 95
        txtSIU4_35.Text = "<Name>"
        '
        'chkSIU4_34
        '
        chkSIU4_34.AutoSize = True
        chkSIU4_34.Location = New System.Drawing.Point(605, 36)
        chkSIU4_34.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_34.Name = "chkSIU4_34"
        chkSIU4_34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_34.Size = New System.Drawing.Size(52, 17)
        chkSIU4_34.TabIndex = 94
        chkSIU4_34.Text = "IO 34"
        chkSIU4_34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_34.UseVisualStyleBackColor = True
        '
        'chkSIU4_33
        '
        chkSIU4_33.AutoSize = True
        chkSIU4_33.Location = New System.Drawing.Point(605, 17)
        chkSIU4_33.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_33.Name = "chkSIU4_33"
        chkSIU4_33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_33.Size = New System.Drawing.Size(52, 17)
        chkSIU4_33.TabIndex = 93
        chkSIU4_33.Text = "IO 33"
        chkSIU4_33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_33.UseVisualStyleBackColor = True
        '
        'chkSIU4_32
        '
        chkSIU4_32.AutoSize = True
        chkSIU4_32.Location = New System.Drawing.Point(430, 206)
        chkSIU4_32.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_32.Name = "chkSIU4_32"
        chkSIU4_32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_32.Size = New System.Drawing.Size(52, 17)
        chkSIU4_32.TabIndex = 92
        chkSIU4_32.Text = "IO 32"
        chkSIU4_32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_32.UseVisualStyleBackColor = True
        '
        'txtSIU4_34
        '
        txtSIU4_34.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_34.Location = New System.Drawing.Point(530, 34)
        txtSIU4_34.MaxLength = 10
        txtSIU4_34.Multiline = True
        txtSIU4_34.Name = "txtSIU4_34"
        txtSIU4_34.Size = New System.Drawing.Size(70, 17)
        txtSIU4_34.TabIndex = 91
        txtSIU4_34.Text = "<Name>"
        '
        'txtSIU4_33
        '
        txtSIU4_33.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_33.Location = New System.Drawing.Point(530, 15)
        txtSIU4_33.MaxLength = 10
        txtSIU4_33.Multiline = True
        txtSIU4_33.Name = "txtSIU4_33"
        txtSIU4_33.Size = New System.Drawing.Size(70, 17)
        txtSIU4_33.TabIndex = 90
        txtSIU4_33.Text = "<Name>"
        '
        'txtSIU4_32
        '
        txtSIU4_32.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_32.Location = New System.Drawing.Point(355, 205)
        txtSIU4_32.MaxLength = 10
        txtSIU4_32.Multiline = True
        txtSIU4_32.Name = "txtSIU4_32"
        txtSIU4_32.Size = New System.Drawing.Size(70, 17)
        txtSIU4_32.TabIndex = 89
        txtSIU4_32.Text = "<Name>"
        '
        'chkSIU4_31
        '
        chkSIU4_31.AutoSize = True
        chkSIU4_31.Location = New System.Drawing.Point(430, 188)
        chkSIU4_31.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_31.Name = "chkSIU4_31"
        chkSIU4_31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_31.Size = New System.Drawing.Size(52, 17)
        chkSIU4_31.TabIndex = 88
        chkSIU4_31.Text = "IO 31"
        chkSIU4_31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_31.UseVisualStyleBackColor = True
        '
        'chkSIU4_30
        '
        chkSIU4_30.AutoSize = True
        chkSIU4_30.Location = New System.Drawing.Point(430, 169)
        chkSIU4_30.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_30.Name = "chkSIU4_30"
        chkSIU4_30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_30.Size = New System.Drawing.Size(52, 17)
        chkSIU4_30.TabIndex = 87
        chkSIU4_30.Text = "IO 30"
        chkSIU4_30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_30.UseVisualStyleBackColor = True
        '
        'txtSIU4_31
        '
        txtSIU4_31.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_31.Location = New System.Drawing.Point(355, 186)
        txtSIU4_31.MaxLength = 10
        txtSIU4_31.Multiline = True
        txtSIU4_31.Name = "txtSIU4_31"
        txtSIU4_31.Size = New System.Drawing.Size(70, 17)
        txtSIU4_31.TabIndex = 86
        txtSIU4_31.Text = "<Name>"
        '
        'chkSIU4_29
        '
        chkSIU4_29.AutoSize = True
        chkSIU4_29.Location = New System.Drawing.Point(430, 150)
        chkSIU4_29.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_29.Name = "chkSIU4_29"
        chkSIU4_29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_29.Size = New System.Drawing.Size(52, 17)
        chkSIU4_29.TabIndex = 84
        chkSIU4_29.Text = "IO 29"
        chkSIU4_29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_29.UseVisualStyleBackColor = True
        '
        'chkSIU4_28
        '
        chkSIU4_28.AutoSize = True
        chkSIU4_28.Location = New System.Drawing.Point(430, 131)
        chkSIU4_28.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_28.Name = "chkSIU4_28"
        chkSIU4_28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_28.Size = New System.Drawing.Size(52, 17)
        chkSIU4_28.TabIndex = 83
        chkSIU4_28.Text = "IO 28"
        chkSIU4_28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_28.UseVisualStyleBackColor = True
        '
        'chkSIU4_27
        '
        chkSIU4_27.AutoSize = True
        chkSIU4_27.Location = New System.Drawing.Point(430, 112)
        chkSIU4_27.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_27.Name = "chkSIU4_27"
        chkSIU4_27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_27.Size = New System.Drawing.Size(52, 17)
        chkSIU4_27.TabIndex = 82
        chkSIU4_27.Text = "IO 27"
        chkSIU4_27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_27.UseVisualStyleBackColor = True
        '
        'txtSIU4_29
        '
        txtSIU4_29.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_29.Location = New System.Drawing.Point(355, 148)
        txtSIU4_29.MaxLength = 10
        txtSIU4_29.Multiline = True
        txtSIU4_29.Name = "txtSIU4_29"
        txtSIU4_29.Size = New System.Drawing.Size(70, 17)
        txtSIU4_29.TabIndex = 81
        txtSIU4_29.Text = "<Name>"
        '
        'txtSIU4_27
        '
        txtSIU4_27.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_27.Location = New System.Drawing.Point(355, 110)
        txtSIU4_27.MaxLength = 10
        txtSIU4_27.Multiline = True
        txtSIU4_27.Name = "txtSIU4_27"
        txtSIU4_27.Size = New System.Drawing.Size(70, 17)
        txtSIU4_27.TabIndex = 79
        txtSIU4_27.Text = "<Name>"
        '
        'chkSIU4_26
        '
        chkSIU4_26.AutoSize = True
        chkSIU4_26.Location = New System.Drawing.Point(430, 93)
        chkSIU4_26.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_26.Name = "chkSIU4_26"
        chkSIU4_26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_26.Size = New System.Drawing.Size(52, 17)
        chkSIU4_26.TabIndex = 78
        chkSIU4_26.Text = "IO 26"
        chkSIU4_26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_26.UseVisualStyleBackColor = True
        '
        'chkSIU4_25
        '
        chkSIU4_25.AutoSize = True
        chkSIU4_25.Location = New System.Drawing.Point(430, 74)
        chkSIU4_25.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_25.Name = "chkSIU4_25"
        chkSIU4_25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_25.Size = New System.Drawing.Size(52, 17)
        chkSIU4_25.TabIndex = 77
        chkSIU4_25.Text = "IO 25"
        chkSIU4_25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_25.UseVisualStyleBackColor = True
        '
        'txtSIU4_25
        '
        txtSIU4_25.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_25.Location = New System.Drawing.Point(355, 72)
        txtSIU4_25.MaxLength = 10
        txtSIU4_25.Multiline = True
        txtSIU4_25.Name = "txtSIU4_25"
        txtSIU4_25.Size = New System.Drawing.Size(70, 17)
        txtSIU4_25.TabIndex = 75
        txtSIU4_25.Text = "<Name>"
        '
        'chkSIU4_24
        '
        chkSIU4_24.AutoSize = True
        chkSIU4_24.Location = New System.Drawing.Point(430, 55)
        chkSIU4_24.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_24.Name = "chkSIU4_24"
        chkSIU4_24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_24.Size = New System.Drawing.Size(52, 17)
        chkSIU4_24.TabIndex = 74
        chkSIU4_24.Text = "IO 24"
        chkSIU4_24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_24.UseVisualStyleBackColor = True
        '
        'chkSIU4_23
        '
        chkSIU4_23.AutoSize = True
        chkSIU4_23.Location = New System.Drawing.Point(430, 36)
        chkSIU4_23.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_23.Name = "chkSIU4_23"
        chkSIU4_23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_23.Size = New System.Drawing.Size(52, 17)
        chkSIU4_23.TabIndex = 73
        chkSIU4_23.Text = "IO 23"
        chkSIU4_23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_23.UseVisualStyleBackColor = True
        '
        'chkSIU4_22
        '
        chkSIU4_22.AutoSize = True
        chkSIU4_22.Location = New System.Drawing.Point(430, 17)
        chkSIU4_22.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_22.Name = "chkSIU4_22"
        chkSIU4_22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_22.Size = New System.Drawing.Size(52, 17)
        chkSIU4_22.TabIndex = 72
        chkSIU4_22.Text = "IO 22"
        chkSIU4_22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_22.UseVisualStyleBackColor = True
        '
        'txtSIU4_24
        '
        txtSIU4_24.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_24.Location = New System.Drawing.Point(355, 53)
        txtSIU4_24.MaxLength = 10
        txtSIU4_24.Multiline = True
        txtSIU4_24.Name = "txtSIU4_24"
        txtSIU4_24.Size = New System.Drawing.Size(70, 17)
        txtSIU4_24.TabIndex = 71
        txtSIU4_24.Text = "<Name>"
        '
        'txtSIU4_23
        '
        txtSIU4_23.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_23.Location = New System.Drawing.Point(355, 34)
        txtSIU4_23.MaxLength = 10
        txtSIU4_23.Multiline = True
        txtSIU4_23.Name = "txtSIU4_23"
        txtSIU4_23.Size = New System.Drawing.Size(70, 17)
        txtSIU4_23.TabIndex = 70
        txtSIU4_23.Text = "<Name>"
        '
        'txtSIU4_22
        '
        txtSIU4_22.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_22.Location = New System.Drawing.Point(355, 15)
        txtSIU4_22.MaxLength = 10
        txtSIU4_22.Multiline = True
        txtSIU4_22.Name = "txtSIU4_22"
        txtSIU4_22.Size = New System.Drawing.Size(70, 17)
        txtSIU4_22.TabIndex = 69
        txtSIU4_22.Text = "<Name>"
        '
        'chkSIU4_21
        '
        chkSIU4_21.AutoSize = True
        chkSIU4_21.Location = New System.Drawing.Point(256, 206)
        chkSIU4_21.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_21.Name = "chkSIU4_21"
        chkSIU4_21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_21.Size = New System.Drawing.Size(52, 17)
        chkSIU4_21.TabIndex = 68
        chkSIU4_21.Text = "IO 21"
        chkSIU4_21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_21.UseVisualStyleBackColor = True
        '
        'chkSIU4_20
        '
        chkSIU4_20.AutoSize = True
        chkSIU4_20.Location = New System.Drawing.Point(256, 188)
        chkSIU4_20.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_20.Name = "chkSIU4_20"
        chkSIU4_20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_20.Size = New System.Drawing.Size(52, 17)
        chkSIU4_20.TabIndex = 67
        chkSIU4_20.Text = "IO 20"
        chkSIU4_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_20.UseVisualStyleBackColor = True
        '
        'txtSIU4_21
        '
        txtSIU4_21.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_21.Location = New System.Drawing.Point(180, 205)
        txtSIU4_21.MaxLength = 10
        txtSIU4_21.Multiline = True
        txtSIU4_21.Name = "txtSIU4_21"
        txtSIU4_21.Size = New System.Drawing.Size(70, 17)
        txtSIU4_21.TabIndex = 66
        txtSIU4_21.Text = "<Name>"
        '
        'txtSIU4_20
        '
        txtSIU4_20.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_20.Location = New System.Drawing.Point(180, 186)
        txtSIU4_20.MaxLength = 10
        txtSIU4_20.Multiline = True
        txtSIU4_20.Name = "txtSIU4_20"
        txtSIU4_20.Size = New System.Drawing.Size(70, 17)
        txtSIU4_20.TabIndex = 65
        txtSIU4_20.Text = "<Name>"
        '
        'chkSIU4_19
        '
        chkSIU4_19.AutoSize = True
        chkSIU4_19.Location = New System.Drawing.Point(256, 169)
        chkSIU4_19.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_19.Name = "chkSIU4_19"
        chkSIU4_19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_19.Size = New System.Drawing.Size(52, 17)
        chkSIU4_19.TabIndex = 64
        chkSIU4_19.Text = "IO 19"
        chkSIU4_19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_19.UseVisualStyleBackColor = True
        '
        'chkSIU4_18
        '
        chkSIU4_18.AutoSize = True
        chkSIU4_18.Location = New System.Drawing.Point(256, 150)
        chkSIU4_18.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_18.Name = "chkSIU4_18"
        chkSIU4_18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_18.Size = New System.Drawing.Size(52, 17)
        chkSIU4_18.TabIndex = 63
        chkSIU4_18.Text = "IO 18"
        chkSIU4_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_18.UseVisualStyleBackColor = True
        '
        'chkSIU4_17
        '
        chkSIU4_17.AutoSize = True
        chkSIU4_17.Location = New System.Drawing.Point(256, 131)
        chkSIU4_17.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_17.Name = "chkSIU4_17"
        chkSIU4_17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_17.Size = New System.Drawing.Size(52, 17)
        chkSIU4_17.TabIndex = 62
        chkSIU4_17.Text = "IO 17"
        chkSIU4_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_17.UseVisualStyleBackColor = True
        '
        'txtSIU4_19
        '
        txtSIU4_19.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_19.Location = New System.Drawing.Point(180, 167)
        txtSIU4_19.MaxLength = 10
        txtSIU4_19.Multiline = True
        txtSIU4_19.Name = "txtSIU4_19"
        txtSIU4_19.Size = New System.Drawing.Size(70, 17)
        txtSIU4_19.TabIndex = 61
        txtSIU4_19.Text = "<Name>"
        '
        'txtSIU4_18
        '
        txtSIU4_18.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_18.Location = New System.Drawing.Point(180, 148)
        txtSIU4_18.MaxLength = 10
        txtSIU4_18.Multiline = True
        txtSIU4_18.Name = "txtSIU4_18"
        txtSIU4_18.Size = New System.Drawing.Size(70, 17)
        txtSIU4_18.TabIndex = 60
        txtSIU4_18.Text = "<Name>"
        '
        'txtSIU4_17
        '
        txtSIU4_17.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_17.Location = New System.Drawing.Point(180, 129)
        txtSIU4_17.MaxLength = 10
        txtSIU4_17.Multiline = True
        txtSIU4_17.Name = "txtSIU4_17"
        txtSIU4_17.Size = New System.Drawing.Size(70, 17)
        txtSIU4_17.TabIndex = 59
        txtSIU4_17.Text = "<Name>"
        '
        'chkSIU4_16
        '
        chkSIU4_16.AutoSize = True
        chkSIU4_16.Location = New System.Drawing.Point(256, 112)
        chkSIU4_16.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_16.Name = "chkSIU4_16"
        chkSIU4_16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_16.Size = New System.Drawing.Size(52, 17)
        chkSIU4_16.TabIndex = 58
        chkSIU4_16.Text = "IO 16"
        chkSIU4_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_16.UseVisualStyleBackColor = True
        '
        'chkSIU4_15
        '
        chkSIU4_15.AutoSize = True
        chkSIU4_15.Location = New System.Drawing.Point(256, 93)
        chkSIU4_15.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_15.Name = "chkSIU4_15"
        chkSIU4_15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_15.Size = New System.Drawing.Size(52, 17)
        chkSIU4_15.TabIndex = 57
        chkSIU4_15.Text = "IO 15"
        chkSIU4_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_15.UseVisualStyleBackColor = True
        '
        'txtSIU4_16
        '
        txtSIU4_16.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_16.Location = New System.Drawing.Point(180, 110)
        txtSIU4_16.MaxLength = 10
        txtSIU4_16.Multiline = True
        txtSIU4_16.Name = "txtSIU4_16"
        txtSIU4_16.Size = New System.Drawing.Size(70, 17)
        txtSIU4_16.TabIndex = 56
        txtSIU4_16.Text = "<Name>"
        '
        'txtSIU4_15
        '
        txtSIU4_15.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_15.Location = New System.Drawing.Point(180, 91)
        txtSIU4_15.MaxLength = 10
        txtSIU4_15.Multiline = True
        txtSIU4_15.Name = "txtSIU4_15"
        txtSIU4_15.Size = New System.Drawing.Size(70, 17)
        txtSIU4_15.TabIndex = 55
        txtSIU4_15.Text = "<Name>"
        '
        'chkSIU4_14
        '
        chkSIU4_14.AutoSize = True
        chkSIU4_14.Location = New System.Drawing.Point(256, 74)
        chkSIU4_14.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_14.Name = "chkSIU4_14"
        chkSIU4_14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_14.Size = New System.Drawing.Size(52, 17)
        chkSIU4_14.TabIndex = 54
        chkSIU4_14.Text = "IO 14"
        chkSIU4_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_14.UseVisualStyleBackColor = True
        '
        'chkSIU4_13
        '
        chkSIU4_13.AutoSize = True
        chkSIU4_13.Location = New System.Drawing.Point(256, 55)
        chkSIU4_13.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_13.Name = "chkSIU4_13"
        chkSIU4_13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_13.Size = New System.Drawing.Size(52, 17)
        chkSIU4_13.TabIndex = 53
        chkSIU4_13.Text = "IO 13"
        chkSIU4_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_13.UseVisualStyleBackColor = True
        '
        'chkSIU4_12
        '
        chkSIU4_12.AutoSize = True
        chkSIU4_12.Location = New System.Drawing.Point(256, 36)
        chkSIU4_12.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_12.Name = "chkSIU4_12"
        chkSIU4_12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_12.Size = New System.Drawing.Size(52, 17)
        chkSIU4_12.TabIndex = 52
        chkSIU4_12.Text = "IO 12"
        chkSIU4_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_12.UseVisualStyleBackColor = True
        '
        'txtSIU4_14
        '
        txtSIU4_14.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_14.Location = New System.Drawing.Point(180, 72)
        txtSIU4_14.MaxLength = 10
        txtSIU4_14.Multiline = True
        txtSIU4_14.Name = "txtSIU4_14"
        txtSIU4_14.Size = New System.Drawing.Size(70, 17)
        txtSIU4_14.TabIndex = 51
        txtSIU4_14.Text = "<Name>"
        '
        'txtSIU4_13
        '
        txtSIU4_13.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_13.Location = New System.Drawing.Point(180, 53)
        txtSIU4_13.MaxLength = 10
        txtSIU4_13.Multiline = True
        txtSIU4_13.Name = "txtSIU4_13"
        txtSIU4_13.Size = New System.Drawing.Size(70, 17)
        txtSIU4_13.TabIndex = 50
        txtSIU4_13.Text = "<Name>"
        '
        'txtSIU4_12
        '
        txtSIU4_12.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_12.Location = New System.Drawing.Point(180, 34)
        txtSIU4_12.MaxLength = 10
        txtSIU4_12.Multiline = True
        txtSIU4_12.Name = "txtSIU4_12"
        txtSIU4_12.Size = New System.Drawing.Size(70, 17)
        txtSIU4_12.TabIndex = 49
        txtSIU4_12.Text = "<Name>"
        '
        'chkSIU4_11
        '
        chkSIU4_11.AutoSize = True
        chkSIU4_11.Location = New System.Drawing.Point(256, 17)
        chkSIU4_11.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_11.Name = "chkSIU4_11"
        chkSIU4_11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_11.Size = New System.Drawing.Size(52, 17)
        chkSIU4_11.TabIndex = 48
        chkSIU4_11.Text = "IO 11"
        chkSIU4_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_11.UseVisualStyleBackColor = True
        '
        'chkSIU4_10
        '
        chkSIU4_10.AutoSize = True
        chkSIU4_10.Location = New System.Drawing.Point(80, 206)
        chkSIU4_10.MinimumSize = New System.Drawing.Size(52, 17)
    End Sub
End Class
